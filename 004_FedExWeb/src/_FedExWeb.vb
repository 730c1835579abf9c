' Builds SOAP requests for the FedEx registration, ship, rate and address-validation web services
' from the shared CommonShip shipment and contact objects, sends them, and copies the replies back
' into ByRef strings or late-bound response objects. Each public entry point fills the
' authentication, client and version blocks through the shared create_ helpers, builds the
' service-specific body, and then hands the proxy and request to a private reply function that
' makes the call and maps the reply. Request and reply XML dumps go to Path_SaveDocXML unless a
' no_xml.txt marker file exists there. Address validation keeps its state in module fields
' (original, verified, verifiedcodes, isSaveVerifiedAddress) that stay available to the
' AddressValidation dialog shown between the request and the restore of the caller's contact.
' Parameters typed Object are accessed late-bound, so their property names are resolved at run
' time, and a missing member raises an exception that the surrounding Try reports.
Imports CommonCode._Debug
Imports CommonCode._Files
Imports CommonCode._Controls
Imports CommonCode._MsgBox
Imports CommonShip._Enums
Imports System.Web.Services.Protocols

Imports System.Xml.Serialization
Imports System.IO

Imports FedExWeb.RegistrationService_v2
Imports FedExWeb.ShipService_v12
Imports FedExWeb.RateService_v12
Imports FedExWeb.AddressValidationService_v2


''' <summary>
''' Module members are shared by the whole process, so the address-validation fields below form one
''' set for the application, and a second validation started before the first finishes replaces the
''' first one's values.
''' </summary>
Public Module _FedExWeb
    ''' <summary>
    ''' Writes an XML document into hold_XMLdirpath only when that path is non-empty and
    ''' Create_Folder reports success. A null or empty path writes nothing and shows no error. Any
    ''' exception from creating the folder or saving is shown through ErrorMessage rather than
    ''' thrown, so the caller cannot tell from the call whether the file was written.
    ''' </summary>
    Public Sub Save_XMLfile(ByVal xdoc As Xml.XmlDocument, ByVal filename As String)
        Try
            If hold_XMLdirpath IsNot Nothing AndAlso 0 <> hold_XMLdirpath.Length Then
                ' The filename is appended after a backslash, so it has to be a bare file name
                ' relative to the folder, not a rooted path.
                If Create_Folder(hold_XMLdirpath, False) Then _
                    xdoc.Save(hold_XMLdirpath & "\" & filename)
            End If
        Catch ex As Exception
            ErrorMessage(ex, "Failed to save XML file...", "")
        End Try
    End Sub
    ''' <summary>
    ''' Target folder for Save_XMLfile. It has no default value, so Save_XMLfile writes nothing
    ''' until some caller assigns a path here.
    ''' </summary>
    Public hold_XMLdirpath As String

#Region "Register Web CSP User Service"

#Region "'Register Web CSP User' Service"

    ''' <summary>
    ''' Registers a web user under the CSP parent credential and returns the new user key and
    ''' password through userKey and userPass, with the first notification's message in response.
    ''' Returns True only when the reply function finds both a non-empty key and a non-empty
    ''' password. Each setup step is a nested If, so a helper that returns False leaves the request
    ''' unsent and the result False without any message to the user.
    ''' </summary>
    Public Function Process_RegisterCSPUser_Request(ByVal shipper As CommonShip._baseContact, ByRef userKey As String, ByRef userPass As String, ByRef response As String) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webservice As New RegistrationService_v2.RegistrationService
            ' Every proxy in this module takes its endpoint from the same Connect2ServerURL
            ' setting, so that one value decides which server all of the services talk to.
            webservice.Url = FedEx_Data2XML.Connect2ServerURL
            '
            Dim webrequest As New RegistrationService_v2.RegisterWebUserRequest()
            With webrequest
                .WebAuthenticationDetail = New RegistrationService_v2.WebAuthenticationDetail
                .WebAuthenticationDetail.ParentCredential = New RegistrationService_v2.WebAuthenticationCredential
                ' Only the parent credential is filled here. The user credential block is left
                ' unset, and the user key and password are what this request obtains.
                If create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, .WebAuthenticationDetail.ParentCredential) Then
                    '
                    .ClientDetail = New RegistrationService_v2.ClientDetail()
                    .ClientDetail.AccountNumber = FedEx_Data2XML.CSP_AccountNumber
                    ' IntegratorId is the product id and the product version joined with no
                    ' separator, e.g. an id of "AB" and a version of "12" give "AB12". The same
                    ' rule is used in create_ClientDetail.
                    .ClientDetail.IntegratorId = FedEx_Data2XML.Client_ProductId & FedEx_Data2XML.Client_ProductVersion
                    '
                    .TransactionDetail = New RegistrationService_v2.TransactionDetail()
                    .TransactionDetail.CustomerTransactionId = "Register CSP User Service Request"
                    '
                    .Version = New RegistrationService_v2.VersionId()
                    ' All three registration-service requests send service id fcas with version
                    ' 7.0.0, so a change of version has to be made in each of them.
                    If create_Version("fcas", 7, 0, 0, .Version) Then
                        '
                        .ShippingAddress = New RegistrationService_v2.Address
                        ' create_RegAddress always returns True, so both address blocks are always
                        ' filled. The save and send steps sit outside these two Ifs, which means
                        ' the request would still be sent even if the contact block had not been
                        ' filled.
                        If create_RegAddress(shipper, .ShippingAddress) Then
                            '
                            .UserContactAndAddress = New RegistrationService_v2.ParsedContactAndAddress
                            .UserContactAndAddress.Address = New RegistrationService_v2.Address
                            .UserContactAndAddress.Contact = New RegistrationService_v2.ParsedContact
                            If create_RegAddress(shipper, .UserContactAndAddress.Address) Then
                                ' The name goes out as separate FirstName and LastName parts here,
                                ' whereas create_Contact, used for the other requests' parties,
                                ' sends the combined FNameLName value as PersonName.
                                .UserContactAndAddress.Contact.PersonName = New RegistrationService_v2.ParsedPersonName
                                .UserContactAndAddress.Contact.PersonName.FirstName = shipper.FName
                                .UserContactAndAddress.Contact.PersonName.LastName = shipper.LName
                                .UserContactAndAddress.Contact.CompanyName = shipper.CompanyName
                                .UserContactAndAddress.Contact.EMailAddress = shipper.Email
                                .UserContactAndAddress.Contact.FaxNumber = shipper.Fax
                                .UserContactAndAddress.Contact.PhoneNumber = shipper.Tel
                            End If
                        End If
                        '
                        If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                            Dim xmlDoc As New Xml.XmlDocument()
                            ' The request is serialized to a string and loaded into an XmlDocument
                            ' so that XmlDocument.Save can write it. The file name is fixed, so
                            ' each registration overwrites the previous dump.
                            xmlDoc.LoadXml(serializeShipRequest2string(webrequest))
                            xmlDoc.Save(Path_SaveDocXML & "\RegisterUser_Request.xml")
                        End If
                        ' The SOAP call itself happens inside process_RegisterCSPUser_Reply, which
                        ' catches its own exceptions. The catch blocks below therefore only see
                        ' failures while building or saving the request.
                        If process_RegisterCSPUser_Reply(webservice, webrequest, userKey, userPass, response) Then
                            returnvalue = True
                        End If
                    End If
                End If
                '
            End With
        Catch eX As SoapException
            ' The service puts its fault text in the last child of the SOAP Detail element. The
            ' null-conditional chain falls back to the exception message when Detail or its last
            ' child is missing, so the user always sees some text.
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Register Web CSP User' request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Sends the built registration request, dumps the reply XML, and extracts the first
    ''' notification message and the returned user credential. The key and password outputs are
    ''' cleared before the call, so on any exception the caller gets two empty strings and False,
    ''' while response keeps whatever value it held on entry.
    ''' </summary>
    Private Function process_RegisterCSPUser_Reply(ByVal webService As RegistrationService_v2.RegistrationService,
                                                   ByVal webRequest As RegistrationService_v2.RegisterWebUserRequest,
                                                   ByRef userKey As String, ByRef userPass As String, ByRef response As String) As Boolean
        Dim returnvalue As Boolean = False
        userKey = String.Empty
        userPass = String.Empty
        Try
            Dim webreply As RegistrationService_v2.RegisterWebUserReply = webService.registerWebUser(webRequest)
            '
            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                Dim rateXmlDoc As New Xml.XmlDocument()
                rateXmlDoc.LoadXml(serializeShipResponse2string(webreply))
                rateXmlDoc.Save(Path_SaveDocXML & "\RegisterUser_Reply.xml")
            End If
            '
            'Notifications
            If Not webreply.Notifications Is Nothing Then
                ' Only the first notification is read and any further entries are ignored. A
                ' zero-length array makes this index throw, and the general catch below reports
                ' that as a failed response.
                Dim notification As RegistrationService_v2.Notification = webreply.Notifications(0)
                response = notification.Message
            End If
            'User Key and Password
            If (Not (webreply.UserCredential) Is Nothing) AndAlso
                (Not (webreply.UserCredential.Key) Is Nothing) AndAlso
                (Not (webreply.UserCredential.Password) Is Nothing) Then
                ' Key and password are copied only when the credential and both of its members are
                ' present, so a reply that carries just one of them leaves both outputs empty.
                userKey = webreply.UserCredential.Key
                userPass = webreply.UserCredential.Password
            End If
            ' Success needs both strings to be non-empty. A reply with an empty key or password
            ' counts as a failure even when no error notification came back.
            If (0 <> userKey.Length) AndAlso (0 <> userPass.Length) Then
                returnvalue = True
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
            Print_(If(eX.Detail?.LastChild?.InnerText, eX.Message))
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response for 'Register Web CSP User' request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' The serializeShipRequest2string overloads differ only by parameter type; VB picks the one
    ''' matching the static type of the request object. Each builds an XmlSerializer for that exact
    ''' type, and the Type-only constructor reuses its generated serializer on later calls.
    ''' </summary>
    Private Function serializeShipRequest2string(ByVal obj As RegistrationService_v2.RegisterWebUserRequest) As String
        Dim returnvalue As String
        Dim req_xml As XmlSerializer = New XmlSerializer(GetType(RegistrationService_v2.RegisterWebUserRequest))
        Dim writer As StringWriter = New StringWriter
        req_xml.Serialize(writer, obj)
        returnvalue = writer.ToString
        ' ToString is read before Close, so the returned text is complete; Close only releases the
        ' writer.
        writer.Close()

        Return returnvalue
    End Function
    Private Function serializeShipResponse2string(ByVal obj As RegistrationService_v2.RegisterWebUserReply) As String
        Dim returnvalue As String
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(RegistrationService_v2.RegisterWebUserReply))
        Dim writer As StringWriter = New StringWriter
        resp_xml.Serialize(writer, obj)
        returnvalue = writer.ToString
        writer.Close()
        Return returnvalue
    End Function
#End Region

#Region "Subscription Service"

    ''' <summary>
    ''' Subscribes the registered user and returns the meter number the service assigns through
    ''' userMeterNumber, with the first notification's message in response. Both the CSP parent
    ''' credential and the user credential are read from FedEx_Data2XML settings, so the user key
    ''' and password must already be stored there, such as the pair that
    ''' Process_RegisterCSPUser_Request returns. A False result without a message means one of the
    ''' helper checks failed before anything was sent.
    ''' </summary>
    Public Function Process_Subscription_Request(ByVal shipper As CommonShip._baseContact, ByRef userMeterNumber As String, ByRef response As String) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webservice As New RegistrationService_v2.RegistrationService
            webservice.Url = FedEx_Data2XML.Connect2ServerURL
            '
            Dim webrequest As New RegistrationService_v2.SubscriptionRequest()
            With webrequest
                .WebAuthenticationDetail = New RegistrationService_v2.WebAuthenticationDetail
                .WebAuthenticationDetail.ParentCredential = New RegistrationService_v2.WebAuthenticationCredential
                .WebAuthenticationDetail.UserCredential = New RegistrationService_v2.WebAuthenticationCredential
                ' Both credentials are filled before anything else; if either helper returns
                ' False, the rest of the request is never built and nothing is sent.
                If create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, .WebAuthenticationDetail.ParentCredential) Then
                    If create_WebAuthenticationCredential(FedEx_Data2XML.Web_UserCredential_Key, FedEx_Data2XML.Web_UserCredential_Pass, .WebAuthenticationDetail.UserCredential) Then
                        '
                        .ClientDetail = New RegistrationService_v2.ClientDetail()
                        .ClientDetail.AccountNumber = FedEx_Data2XML.CSP_AccountNumber
                        .ClientDetail.IntegratorId = FedEx_Data2XML.Client_ProductId & FedEx_Data2XML.Client_ProductVersion
                        '
                        .TransactionDetail = New RegistrationService_v2.TransactionDetail()
                        .TransactionDetail.CustomerTransactionId = "Subscription Request"
                        '
                        .Version = New RegistrationService_v2.VersionId()
                        If create_Version("fcas", 7, 0, 0, .Version) Then
                            '
                            .CspSolutionId = FedEx_Data2XML.CSP_SolutionId
                            .CspType = RegistrationService_v2.CspType.CERTIFIED_SOLUTION_PROVIDER
                            ' CspType is an optional enum in the generated proxy, so its Specified
                            ' flag has to be True or XmlSerializer leaves the element out of the
                            ' request.
                            .CspTypeSpecified = True
                            ' The subscriber party is built from the shipper with the CSP account
                            ' number, combining create_RegAddress for the address with the shared
                            ' create_Contact for the contact.
                            .Subscriber = create_ContactParty_RegistrationService(shipper, FedEx_Data2XML.CSP_AccountNumber)

                            .AccountShippingAddress = New RegistrationService_v2.Address
                            ' The Boolean result is ignored here, unlike in the registration
                            ' request; create_RegAddress always returns True in any case.
                            create_RegAddress(shipper, .AccountShippingAddress)
                            '
                            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                                Dim xmlDoc As New Xml.XmlDocument()
                                xmlDoc.LoadXml(serializeShipRequest2string(webrequest))
                                xmlDoc.Save(Path_SaveDocXML & "\Subscription_Request.xml")
                            End If
                            ' The reply function makes the subscription call and decides success
                            ' from the meter number alone.
                            If process_Subscription_Reply(webservice, webrequest, userMeterNumber, response) Then
                                returnvalue = True
                            End If
                        End If
                    End If
                End If
                '
            End With
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Subscription' request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Calls the subscription operation, dumps the reply, and takes the meter number from
    ''' MeterDetail when both it and its MeterNumber are present. userMeterNumber is cleared on
    ''' entry, so a failed or empty reply never leaves a stale number from an earlier call, and
    ''' success means exactly a non-empty meter number.
    ''' </summary>
    Private Function process_Subscription_Reply(ByVal webService As RegistrationService_v2.RegistrationService,
                                                ByVal webRequest As RegistrationService_v2.SubscriptionRequest,
                                                ByRef userMeterNumber As String, ByRef response As String) As Boolean
        Dim returnvalue As Boolean = False
        userMeterNumber = String.Empty
        Try
            Dim webreply As RegistrationService_v2.SubscriptionReply = webService.subscription(webRequest)
            '
            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                Dim rateXmlDoc As New Xml.XmlDocument()
                rateXmlDoc.LoadXml(serializeShipResponse2string(webreply))
                rateXmlDoc.Save(Path_SaveDocXML & "\Subscription_Reply.xml")
            End If
            '
            'Notifications
            If Not webreply.Notifications Is Nothing Then
                ' As with registration, only the first notification's message is passed back; a
                ' zero-length array throws here and ends up in the general catch.
                Dim notification As RegistrationService_v2.Notification = webreply.Notifications(0)
                response = notification.Message
            End If
            'User Meter Number 
            If Not webreply.MeterDetail Is Nothing Then
                If Not webreply.MeterDetail.MeterNumber Is Nothing Then
                    userMeterNumber = webreply.MeterDetail.MeterNumber
                End If
            End If
            ' A reply that carries notifications but no meter number returns False, with the
            ' notification text still in response for the caller to show.
            If 0 <> userMeterNumber.Length Then
                returnvalue = True
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
            Print_(If(eX.Detail?.LastChild?.InnerText, eX.Message))
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response for 'Subscription' request...", "")
        End Try
        Return returnvalue
    End Function
    Private Function serializeShipRequest2string(ByVal obj As RegistrationService_v2.SubscriptionRequest) As String
        Dim returnvalue As String
        Dim req_xml As XmlSerializer = New XmlSerializer(GetType(RegistrationService_v2.SubscriptionRequest))
        Dim writer As StringWriter = New StringWriter
        req_xml.Serialize(writer, obj)
        returnvalue = writer.ToString
        writer.Close()

        Return returnvalue
    End Function
    Private Function serializeShipResponse2string(ByVal obj As RegistrationService_v2.SubscriptionReply) As String
        Dim returnvalue As String
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(RegistrationService_v2.SubscriptionReply))
        Dim writer As StringWriter = New StringWriter
        resp_xml.Serialize(writer, obj)
        returnvalue = writer.ToString
        writer.Close()
        Return returnvalue
    End Function
#End Region

#Region "Version Capture Service"

    ''' <summary>
    ''' Sends a version-capture request for the user's origin postal code, authenticated with both
    ''' the parent and user credentials. Unlike the other two registration calls it also fills
    ''' ClientDetail.MeterNumber from Client_MeterNumber, so it depends on a meter number already
    ''' being held in that setting; the subscription call is the function here that obtains one.
    ''' </summary>
    Public Function Process_VersionCapture_Request(ByVal userPostalCode As String, ByRef response As String) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webservice As New RegistrationService_v2.RegistrationService
            webservice.Url = FedEx_Data2XML.Connect2ServerURL
            '
            Dim webrequest As New RegistrationService_v2.VersionCaptureRequest()
            With webrequest
                .WebAuthenticationDetail = New RegistrationService_v2.WebAuthenticationDetail
                .WebAuthenticationDetail.ParentCredential = New RegistrationService_v2.WebAuthenticationCredential
                .WebAuthenticationDetail.UserCredential = New RegistrationService_v2.WebAuthenticationCredential
                If create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, .WebAuthenticationDetail.ParentCredential) Then
                    If create_WebAuthenticationCredential(FedEx_Data2XML.Web_UserCredential_Key, FedEx_Data2XML.Web_UserCredential_Pass, .WebAuthenticationDetail.UserCredential) Then
                        '
                        .ClientDetail = New RegistrationService_v2.ClientDetail()
                        .ClientDetail.AccountNumber = FedEx_Data2XML.CSP_AccountNumber
                        .ClientDetail.IntegratorId = FedEx_Data2XML.Client_ProductId & FedEx_Data2XML.Client_ProductVersion
                        .ClientDetail.MeterNumber = FedEx_Data2XML.Client_MeterNumber
                        '
                        .TransactionDetail = New RegistrationService_v2.TransactionDetail()
                        .TransactionDetail.CustomerTransactionId = "Version Capture Postal Code Request"
                        '
                        .Version = New RegistrationService_v2.VersionId()
                        If create_Version("fcas", 7, 0, 0, .Version) Then
                            '
                            .OriginLocationId = userPostalCode
                            .VendorProductPlatform = "Windows"
                            '
                            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                                Dim xmlDoc As New Xml.XmlDocument()
                                xmlDoc.LoadXml(serializeShipRequest2string(webrequest))
                                xmlDoc.Save(Path_SaveDocXML & "\VersionCapture_Request.xml")
                            End If
                            ' userPostalCode is passed ByRef to the reply function, which never
                            ' changes it.
                            If process_VersionCapture_Reply(webservice, webrequest, userPostalCode, response) Then
                                returnvalue = True
                            End If
                        End If
                    End If
                End If
            End With
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Version Capture' request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Here success comes from the first notification's severity rather than from returned data:
    ''' only SUCCESS gives True, and a reply without notifications gives False. returnvalue is not
    ''' set to True before parsing, so an exception anywhere in this function also gives False.
    ''' </summary>
    Private Function process_VersionCapture_Reply(ByVal webService As RegistrationService_v2.RegistrationService,
                                           ByVal webRequest As RegistrationService_v2.VersionCaptureRequest,
                                           ByRef userPostalCode As String, ByRef response As String) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webreply As RegistrationService_v2.VersionCaptureReply = webService.versionCapture(webRequest)
            '
            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                Dim rateXmlDoc As New Xml.XmlDocument()
                rateXmlDoc.LoadXml(serializeShipResponse2string(webreply))
                rateXmlDoc.Save(Path_SaveDocXML & "\VersionCapture_Reply.xml")
            End If
            '
            'Notifications
            If Not webreply.Notifications Is Nothing Then
                Dim notification As RegistrationService_v2.Notification = webreply.Notifications(0)
                returnvalue = (notification.Severity = RegistrationService_v2.NotificationSeverityType.SUCCESS)
                response = notification.Message
                ' When the notification carries no message, the severity name, e.g. WARNING,
                ' becomes the response text so the caller still gets something to show.
                If (response Is Nothing) AndAlso
                    (notification.Severity.ToString IsNot Nothing) Then
                    response = notification.Severity.ToString
                End If
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
            Print_(If(eX.Detail?.LastChild?.InnerText, eX.Message))
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response for 'Version Capture' request...", "")
        End Try
        Return returnvalue
    End Function
    Private Function serializeShipRequest2string(ByVal obj As RegistrationService_v2.VersionCaptureRequest) As String
        Dim returnvalue As String
        Dim req_xml As XmlSerializer = New XmlSerializer(GetType(RegistrationService_v2.VersionCaptureRequest))
        Dim writer As StringWriter = New StringWriter
        req_xml.Serialize(writer, obj)
        returnvalue = writer.ToString
        writer.Close()

        Return returnvalue
    End Function
    Private Function serializeShipResponse2string(ByVal obj As RegistrationService_v2.VersionCaptureReply) As String
        Dim returnvalue As String
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(RegistrationService_v2.VersionCaptureReply))
        Dim writer As StringWriter = New StringWriter
        resp_xml.Serialize(writer, obj)
        returnvalue = writer.ToString
        writer.Close()
        Return returnvalue
    End Function
#End Region

#End Region

#Region "Ship-A-Package Service - (v12, v14)"

    ''' <summary>
    ''' Creates one shipment call per package. The request is built once, then for each package in
    ''' obj.Packages (1-based) the line item and transaction id are replaced and the request is sent
    ''' again. From the second package on, MasterTrackingId carries the tracking number that the
    ''' first reply stored in vb_response.Packages(1), tying the later packages to the first. The
    ''' return value is the outcome of the last package sent, so an earlier package's result is
    ''' replaced by later ones.
    ''' </summary>
    Public Function Process_ShipAPackage(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webservice As New ShipService_v12.ShipService

            webservice.Url = FedEx_Data2XML.Connect2ServerURL

            Dim webrequest As New ShipService_v12.ProcessShipmentRequest()
            Dim webAuthDetail As New ShipService_v12.WebAuthenticationDetail()
            Dim userCredentialParent As New ShipService_v12.WebAuthenticationCredential()
            Dim userCredential As New ShipService_v12.WebAuthenticationCredential()

            ' Each nested If has to pass before the request is sent; a helper returning False ends
            ' the function with False and no message.
            If create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, userCredentialParent) Then
                If create_WebAuthenticationCredential(FedEx_Data2XML.Web_UserCredential_Key, FedEx_Data2XML.Web_UserCredential_Pass, userCredential) Then

                    webAuthDetail.ParentCredential = userCredentialParent
                    webAuthDetail.UserCredential = userCredential
                    webrequest.WebAuthenticationDetail = webAuthDetail
                    '
                    Dim clientDetail As New ShipService_v12.ClientDetail()
                    If create_ClientDetail(clientDetail) Then
                        webrequest.ClientDetail = clientDetail
                        '
                        Dim versionId As New ShipService_v12.VersionId()
                        ' Ship requests send service id ship with version 17.0.0, set through the
                        ' same late-bound create_Version helper used by the other services.
                        If create_Version("ship", 17, 0, 0, versionId) Then
                            webrequest.Version = versionId
                            '
                            Dim reqShipment As New ShipService_v12.RequestedShipment()
                            ' create_RequestObject fills everything shared by all packages,
                            ' including packaging type taken from the first package only.
                            If create_RequestObject(srSetup, obj, reqShipment) Then
                                webrequest.RequestedShipment = reqShipment
                                With webrequest.RequestedShipment
                                    ' PackageCount and TotalWeight describe the whole shipment and
                                    ' stay the same on every send, while the line-item array
                                    ' always holds just the current package.
                                    .PackageCount = obj.Packages.Count.ToString
                                    .TotalWeight = create_TotalWeight(obj)
                                    For i As Integer = 1 To obj.Packages.Count
                                        ' Packages(1).TrackingNo has to be filled before the loop
                                        ' reaches i = 2, which the reply handler does for the
                                        ' first package. For three packages: i = 1 is sent without
                                        ' a master id and its reply fills Packages(1).TrackingNo;
                                        ' i = 2 and i = 3 both send that number as the master
                                        ' tracking id.
                                        If 1 < i Then .MasterTrackingId = create_MasterTrackingID(vb_response.Packages(1).TrackingNo)
                                        .RequestedPackageLineItems = {create_RequestedPackageLineItem(obj, i)}

                                        Dim tsd As New ShipService_v12.TransactionDetail()
                                        Dim package As CommonShip._baseShipmentPackage = obj.Packages(i)
                                        ' The package id is the transaction id and also names the
                                        ' per-package dump files, e.g. a PackageID of P7 gives
                                        ' P7_RequestShipment.xml and P7_ReplyShipment.xml.
                                        tsd.CustomerTransactionId = package.PackageID
                                        webrequest.TransactionDetail = tsd
                                        '
                                        If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                                            Dim xmlDoc As New Xml.XmlDocument()
                                            xmlDoc.LoadXml(serializeShipRequest2string(webrequest))
                                            xmlDoc.Save(Path_SaveDocXML & "\" & package.PackageID & "_RequestShipment.xml")
                                        End If
                                        ' The reply handler receives the package position i so it
                                        ' can write tracking numbers and labels into the matching
                                        ' vb_response package.
                                        returnvalue = process_ShipAPackage_Response(srSetup, webrequest, webservice, i, vb_response)
                                        '
                                    Next
                                End With
                            End If
                        End If
                    End If
                End If
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Ship A Package' request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Makes one processShipment call for the package at pack_sequence and copies alerts, the
    ''' delivery estimate, tracking numbers and label images into the late-bound vb_response. It
    ''' returns True as soon as the service replies without an exception, whatever the notification
    ''' severities; problems reported by the service only show up as entries in
    ''' vb_response.ShipmentAlerts.
    ''' </summary>
    Private Function process_ShipAPackage_Response(ByVal srSetup As Object, ByVal shipService As ShipService_v12.ProcessShipmentRequest, ByVal webservice As ShipService_v12.ShipService, ByVal pack_sequence As Integer, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webreply As ShipService_v12.ProcessShipmentReply = webservice.processShipment(shipService)
            '
            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                Dim xmlDoc As New Xml.XmlDocument()
                xmlDoc.LoadXml(serializeShipResponse2string(webreply))
                ' The reply file is named after the package at pack_sequence in vb_response, so
                ' vb_response.Packages has to be indexed the same way as obj.Packages.
                xmlDoc.Save(Path_SaveDocXML & "\" & vb_response.Packages(pack_sequence).PackageID & "_ReplyShipment.xml")
            End If
            ' True is set before the reply is parsed, so an exception while mapping the reply
            ' still leaves the result True after the error message.
            returnvalue = True
            '
            'Successful Request -> Notifications --> Notification --> Code property .... from reply message...
            If webreply.Notifications IsNot Nothing Then
                For i As Integer = 0 To webreply.Notifications.Length - 1
                    Dim notification As ShipService_v12.Notification = webreply.Notifications(i)
                    ' Any notification whose code is not the text 0000 becomes an alert, including
                    ' notes and warnings; a code of Nothing also differs from 0000 and is added.
                    If "0000" <> notification.Code Then
                        vb_response.ShipmentAlerts.Add(notification.Message)
                    End If
                Next
            End If
            'ProcessShipmentReply -- > CompletedShipmentDetail -->CompletedPackageDetails-->  {TrackingIds & Label }
            If webreply.CompletedShipmentDetail IsNot Nothing Then
                Dim shipment_detail As ShipService_v12.CompletedShipmentDetail = webreply.CompletedShipmentDetail
                If shipment_detail.OperationalDetail IsNot Nothing Then
                    Dim operational_detail As ShipService_v12.ShipmentOperationalDetail = shipment_detail.OperationalDetail

                    ' A delivery date is taken only when it is strictly after today's date; a
                    ' reply date equal to today or earlier falls to the transit-time branch, which
                    ' stores the transit-time name in DeliveryDay instead.
                    If Not IsNothing(operational_detail.DeliveryDate) AndAlso _
                        operational_detail.DeliveryDate > Date.Now.Date Then
                        vb_response.DeliveryDate = operational_detail.DeliveryDate
                        ' DeliveryDay gets the enum name of the day of week, e.g. MON, as text.
                        vb_response.DeliveryDay = operational_detail.DeliveryDay.ToString
                    ElseIf Not IsNothing(operational_detail.TransitTime) Then
                        vb_response.DeliveryDay = operational_detail.TransitTime.ToString
                    End If
                End If
                ' Associated shipment labels are written to PackageID_labelCOD.<ext> for package x
                ' + pack_sequence, read back with ReadFile_ToEnd, and the resulting string becomes
                ' that package's LabelCODImage.
                If Not IsNothing(shipment_detail.AssociatedShipments) Then
                    Dim associatedshipment As ShipService_v12.AssociatedShipmentDetail
                    Dim strCOD_extra As String
                    For x As Integer = 0 To shipment_detail.AssociatedShipments.Length - 1
                        associatedshipment = shipment_detail.AssociatedShipments(x)
                        '
                        strCOD_extra = String.Empty
                        Dim labelCODFilePath As String = Path_SaveDocXML & "\" & vb_response.Packages(x + pack_sequence).PackageID & "_labelCOD." & _
                                                         GetLabel_FileExtension(LabelImageType)
                        ' The AndAlso chain stops at the first False: no label means no write, and
                        ' a failed write means no read, so LabelCODImage keeps its previous value.
                        If Not IsNothing(associatedshipment.Label) AndAlso _
                            WriteFile_ToEnd(associatedshipment.Label.Parts(x).Image, labelCODFilePath) AndAlso
                           ReadFile_ToEnd(labelCODFilePath, False, strCOD_extra) Then
                            vb_response.Packages(x + pack_sequence).LabelCODImage = strCOD_extra
                        End If
                    Next
                End If
                Dim packageReply As ShipService_v12.CompletedPackageDetail() = shipment_detail.CompletedPackageDetails
                If Not IsNothing(packageReply) Then
                    Dim shipment_package_detail As ShipService_v12.CompletedPackageDetail
                    For i As Integer = 0 To packageReply.Length - 1
                        shipment_package_detail = webreply.CompletedShipmentDetail.CompletedPackageDetails(i)
                        ' Tracking numbers are placed by offset: TrackingIds(j) goes to
                        ' vb_response.Packages(j + pack_sequence), so with pack_sequence 2 the
                        ' first id fills Packages(2).
                        For j As Integer = 0 To shipment_package_detail.TrackingIds.Length - 1
                            vb_response.Packages(j + pack_sequence).TrackingNo = shipment_package_detail.TrackingIds(j).TrackingNumber
                        Next
                        'Label
                        For j As Integer = 0 To shipment_package_detail.Label.Parts.Length - 1
                            Dim labelFilePath As String
                            Dim strFilePath As String = String.Empty
                            Dim extension As String = GetLabel_FileExtension(LabelImageType)
                            ' Label files are named PackageID_label.<ext>, with the extension from
                            ' GetLabel_FileExtension(LabelImageType), the same setting that
                            ' create_LabelSpecification uses to pick the image type. Shipping the
                            ' same package id again overwrites the file.
                            labelFilePath = Path_SaveDocXML & "\" & vb_response.Packages(j + pack_sequence).PackageID & "_label." & extension
                            If Not IsNothing(shipment_package_detail.Label) AndAlso
                                 WriteFile_ToEnd(shipment_package_detail.Label.Parts(j).Image, labelFilePath) AndAlso
                                ReadFile_ToEnd(labelFilePath, False, strFilePath) Then
                                vb_response.Packages(j + pack_sequence).LabelImage = strFilePath
                            End If
                            'Return Label
                            If Not IsNothing(shipment_package_detail.CodReturnDetail) Then
                                If Not IsNothing(shipment_package_detail.CodReturnDetail.Label) Then
                                    Dim codReturnLabel As ShipService_v12.ShippingDocument = shipment_package_detail.CodReturnDetail.Label
                                    '
                                    Dim strCOD_extra As String = String.Empty
                                    Dim codExtension As String = GetLabel_FileExtension(LabelImageType)
                                    Dim labelCODFilePath As String = Path_SaveDocXML & "\" & vb_response.Packages(j + pack_sequence).PackageID & "_labelCOD." & codExtension
                                    If WriteFile_ToEnd(codReturnLabel.Parts(j).Image, labelCODFilePath) AndAlso
                                        ReadFile_ToEnd(labelCODFilePath, False, strCOD_extra) Then
                                        vb_response.Packages(j + pack_sequence).LabelCODImage = strCOD_extra
                                    End If
                                End If
                            End If
                        Next
                    Next
                End If
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
            Print_(If(eX.Detail?.LastChild?.InnerText, eX.Message))
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response for Ship-A-Package request...", "")
        End Try
        Return returnvalue
    End Function
    Private Function serializeShipRequest2string(ByVal obj As ShipService_v12.ProcessShipmentRequest) As String
        Dim returnvalue As String
        Dim req_xml As XmlSerializer = New XmlSerializer(GetType(ShipService_v12.ProcessShipmentRequest))
        Dim writer As StringWriter = New StringWriter()
        req_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()

        Return returnvalue
    End Function
    Private Function serializeShipResponse2string(ByVal obj As ShipService_v12.ProcessShipmentReply) As String
        Dim returnvalue As String
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(ShipService_v12.ProcessShipmentReply))
        Dim writer As StringWriter = New StringWriter()
        resp_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()
        Return returnvalue
    End Function
    ''' <summary>
    ''' Turns reply XML text, such as the contents of a saved _ReplyShipment.xml file, back into a
    ''' ProcessShipmentReply. Text that does not match the reply type makes Deserialize throw
    ''' InvalidOperationException, which is not caught here.
    ''' </summary>
    Private Function deserializeShipResponse2object(ByVal xmlsting As String) As ShipService_v12.ProcessShipmentReply
        Dim returnvalue As ShipService_v12.ProcessShipmentReply
        '
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(ShipService_v12.ProcessShipmentReply))
        Dim reader As StringReader = New StringReader(xmlsting)
        returnvalue = CType(resp_xml.Deserialize(reader), ShipService_v12.ProcessShipmentReply)
        reader.Close()
        Return returnvalue
    End Function
#End Region

#Region "Delete-A-Package Service - (v12, v14)"
    ''' <summary>
    ''' Deletes one package through the ship service's deleteShipment operation with
    ''' DELETE_ONE_PACKAGE. The request carries trackingNo as the only identifier of the package;
    ''' packageID only labels the transaction and names the dump files. It returns True when the
    ''' call came back without an exception, whatever the service said.
    ''' </summary>
    Public Function Delete_Package(ByVal srSetup As Object, ByVal packageID As String, ByVal trackingNo As String, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webservice As New ShipService_v12.ShipService

            webservice.Url = FedEx_Data2XML.Connect2ServerURL

            Dim webrequest As New ShipService_v12.DeleteShipmentRequest()
            Dim webAuthDetail As New ShipService_v12.WebAuthenticationDetail()
            Dim userCredentialParent As New ShipService_v12.WebAuthenticationCredential()
            Dim userCredential As New ShipService_v12.WebAuthenticationCredential()

            If create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, userCredentialParent) Then
                If create_WebAuthenticationCredential(FedEx_Data2XML.Web_UserCredential_Key, FedEx_Data2XML.Web_UserCredential_Pass, userCredential) Then

                    webAuthDetail.ParentCredential = userCredentialParent
                    webAuthDetail.UserCredential = userCredential
                    webrequest.WebAuthenticationDetail = webAuthDetail
                    '
                    Dim clientDetail As New ShipService_v12.ClientDetail()
                    If create_ClientDetail(clientDetail) Then
                        webrequest.ClientDetail = clientDetail
                        '
                        Dim versionId As New ShipService_v12.VersionId()
                        If create_Version("ship", 17, 0, 0, versionId) Then
                            webrequest.Version = versionId
                            '
                            Dim tsd As New ShipService_v12.TransactionDetail()
                            tsd.CustomerTransactionId = packageID
                            webrequest.TransactionDetail = tsd
                            '
                            Dim trackingIds As New ShipService_v12.TrackingId()
                            ' TrackingIdTypeSpecified has to be True for the FEDEX type to be
                            ' serialized alongside the number.
                            trackingIds.TrackingIdType = ShipService_v12.TrackingIdType.FEDEX
                            trackingIds.TrackingIdTypeSpecified = True
                            trackingIds.TrackingNumber = trackingNo
                            webrequest.TrackingId = trackingIds
                            webrequest.DeletionControl = ShipService_v12.DeletionControlType.DELETE_ONE_PACKAGE

                            ' Dump files are named after the package id, e.g.
                            ' P7_RequestDeleteShipment.xml and P7_ReplyDeleteShipment.xml.
                            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                                Dim xmlDoc As New Xml.XmlDocument()
                                xmlDoc.LoadXml(serializeDeleteRequest2string(webrequest))
                                xmlDoc.Save(Path_SaveDocXML & "\" & packageID & "_RequestDeleteShipment.xml")
                            End If
                            If process_DeleteAPackage_Response(srSetup, webrequest, webservice, packageID, vb_response) Then
                                returnvalue = True
                            End If
                        End If
                    End If
                End If
            End If

        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Delete A Package' request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Unlike the ship reply, alerts here are chosen by severity: every notification that is not
    ''' SUCCESS goes into vb_response.ShipmentAlerts. The result is True whenever the call returns
    ''' without an exception, so callers have to check ShipmentAlerts to learn whether the delete
    ''' was refused.
    ''' </summary>
    Private Function process_DeleteAPackage_Response(ByVal srSetup As Object, ByVal shipService As ShipService_v12.DeleteShipmentRequest, ByVal webservice As ShipService_v12.ShipService, ByVal packageID As String, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webreply As ShipService_v12.ShipmentReply = webservice.deleteShipment(shipService)
            '
            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                Dim xmlDoc As New Xml.XmlDocument()
                xmlDoc.LoadXml(serializeDeleteResponse2string(webreply))
                xmlDoc.Save(Path_SaveDocXML & "\" & packageID & "_ReplyDeleteShipment.xml")
            End If
            returnvalue = True
            '
            'Successful Request -> Notifications --> Notification --> Code property .... from reply message...
            If webreply.Notifications IsNot Nothing Then
                For i As Integer = 0 To webreply.Notifications.Length - 1
                    Dim notification As ShipService_v12.Notification = webreply.Notifications(i)
                    If ShipService_v12.NotificationSeverityType.SUCCESS <> notification.Severity Then
                        vb_response.ShipmentAlerts.Add(notification.Message)
                    End If
                Next
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
            Print_(If(eX.Detail?.LastChild?.InnerText, eX.Message))
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response for Delete-A-Package request...", "")
        End Try
        Return returnvalue
    End Function
    Private Function serializeDeleteRequest2string(ByVal obj As ShipService_v12.DeleteShipmentRequest) As String
        Dim returnvalue As String
        Dim req_xml As XmlSerializer = New XmlSerializer(GetType(ShipService_v12.DeleteShipmentRequest))
        Dim writer As StringWriter = New StringWriter()
        req_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()

        Return returnvalue
    End Function
    Private Function serializeDeleteResponse2string(ByVal obj As ShipService_v12.ShipmentReply) As String
        Dim returnvalue As String
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(ShipService_v12.ShipmentReply))
        Dim writer As StringWriter = New StringWriter()
        resp_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()
        Return returnvalue
    End Function


#End Region

#Region "Rate & Time-In-Transit Request (v9, v12)"

    ''' <summary>
    ''' Asks the rate service for transit and commit details and marks which entries of
    ''' vb_response.AvailableServices the reply covers. The request is sent once per package, each
    ''' time with only the current package as the line item, and every reply updates the same
    ''' vb_response, so a later package's reply can overwrite arrival data set by an earlier one.
    ''' The returned flag is that of the last call.
    ''' </summary>
    Public Function Process_Rate_TimeInTransit(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webservice As New RateService_v12.RateService

            webservice.Url = FedEx_Data2XML.Connect2ServerURL

            Dim webrequest As New RateService_v12.RateRequest()
            Dim webAuthDetail As New RateService_v12.WebAuthenticationDetail()
            Dim userCredentialParent As New RateService_v12.WebAuthenticationCredential()
            Dim userCredential As New RateService_v12.WebAuthenticationCredential()

            If create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, userCredentialParent) Then
                If create_WebAuthenticationCredential(FedEx_Data2XML.Web_UserCredential_Key, FedEx_Data2XML.Web_UserCredential_Pass, userCredential) Then

                    webAuthDetail.ParentCredential = userCredentialParent
                    webAuthDetail.UserCredential = userCredential
                    webrequest.WebAuthenticationDetail = webAuthDetail
                    '
                    Dim clientDetail As New RateService_v12.ClientDetail()
                    If create_ClientDetail(clientDetail) Then
                        webrequest.ClientDetail = clientDetail
                        '
                        Dim versionId As New RateService_v12.VersionId()
                        ' Rate requests send service id crs with version 18.0.0.
                        If create_Version("crs", 18, 0, 0, versionId) Then
                            webrequest.Version = versionId
                            '
                            'Request Flags
                            webrequest.ReturnTransitAndCommitSpecified = True
                            webrequest.ReturnTransitAndCommit = True
                            '
                            Dim reqShipment As New RateService_v12.RequestedShipment()
                            If create_RateRequestObject(srSetup, obj, reqShipment) Then
                                webrequest.RequestedShipment = reqShipment
                                With webrequest.RequestedShipment
                                    .PackageCount = obj.Packages.Count.ToString
                                    ' The total weight uses the first package's units for the sum
                                    ' of all packages.
                                    .TotalWeight = create_TotalWeight_RateService(obj)
                                    For i As Integer = 1 To obj.Packages.Count
                                        .RequestedPackageLineItems = {create_RequestedPackageLineItem_RateService(obj, i)}

                                        Dim tsd As New RateService_v12.TransactionDetail()
                                        Dim package As CommonShip._baseShipmentPackage = obj.Packages(1)
                                        tsd.CustomerTransactionId = package.PackageID
                                        webrequest.TransactionDetail = tsd
                                        '
                                        If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                                            Dim xmlDoc As New Xml.XmlDocument()
                                            xmlDoc.LoadXml(serializeRateRequest2string(webrequest))
                                            ' Every package writes to the same Rate_Request.xml,
                                            ' so after a multi-package call only the last
                                            ' package's request remains on disk.
                                            xmlDoc.Save(Path_SaveDocXML & "\Rate_Request.xml")
                                        End If
                                        returnvalue = process_Rate_Response(srSetup, webrequest, webservice, i, vb_response)
                                        '
                                    Next
                                End With
                            End If
                        End If
                    End If
                End If
            End If
            '
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'Rate & TimeInTransit' request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Walks every RateReplyDetail and CommitDetail in the reply, matches each commit against the
    ''' caller's available services, and fills arrival data on the first match. It returns True once
    ''' getRates returns, before any parsing, so an exception while mapping still leaves True after
    ''' the error message.
    ''' </summary>
    Private Function process_Rate_Response(ByVal srSetup As Object, ByVal shipService As RateService_v12.RateRequest, ByVal webservice As RateService_v12.RateService, ByVal pack_sequence As Integer, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim resp_rates As RateService_v12.RateReply = webservice.getRates(shipService)
            Dim myRateXmlDoc As Xml.XmlDocument
            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                myRateXmlDoc = New Xml.XmlDocument()
                myRateXmlDoc.LoadXml(serializeRateResponse2string(resp_rates))
                ' Like the request dump, the reply dump has a fixed name, so only the last
                ' package's reply remains.
                myRateXmlDoc.Save(Path_SaveDocXML & "\Rate_Reply.xml")
            End If
            '
            returnvalue = True
            'Successful Request -> Notifications --> Notification --> Code property .... from reply message...
            '  => if not success AND has any messages...
            '         this is a time-in-transit request that has not advanced past this point...
            If Not IsNothing(resp_rates.Notifications) Then
                For i As Integer = 0 To resp_rates.Notifications.Length - 1
                    Dim notification As RateService_v12.Notification = resp_rates.Notifications(i)
                    ' Val reads the notification code as a number, so only codes that read as
                    ' non-zero become alerts; a blank, Nothing or non-numeric code gives 0 and is
                    ' skipped. E.g. code 0000 gives 0 and adds nothing, while code 12 with
                    ' severity WARNING adds "WARNING: " followed by the message.
                    If 0 <> Val(notification.Code) Then
                        vb_response.TimeInTransitAlerts.Add(String.Format("{0}: {1}", notification.Severity, notification.Message))
                    End If
                Next
            End If
            'RateReply -- > RateReplyDetails --> CommitDetails
            '    GuaranteedDelivery & TimeInTransit (by an array of CommitDetails)...
            If Not IsNothing(resp_rates.RateReplyDetails) Then
                ' The country codes come from the request just sent; getServiceType_RateService
                ' maps Priority and Saver differently when the destination code is PR.
                Dim shipFromCountryCode As String = shipService.RequestedShipment.Shipper.Address.CountryCode
                Dim shipToCountryCode As String = shipService.RequestedShipment.Recipient.Address.CountryCode
                Dim ratedetail As RateService_v12.RateReplyDetail
                For i As Integer = 0 To resp_rates.RateReplyDetails.Length - 1
                    ratedetail = resp_rates.RateReplyDetails(i)
                    If Not IsNothing(ratedetail.CommitDetails) Then
                        For j As Integer = 0 To ratedetail.CommitDetails.Length - 1
                            Dim commitdetail As RateService_v12.CommitDetail = ratedetail.CommitDetails(j)
                            Dim my_available_service As Object
                            Dim temp_isFREDGround As Boolean
                            With vb_response
                                ' AvailableServices is 1-based. For each commit detail the loop
                                ' tests the services in order and stops at the first one whose
                                ' code maps to the commit's service type.
                                For k As Integer = 1 To vb_response.AvailableServices.Count
                                    my_available_service = .AvailableServices(k)
                                    'this is a fix for Home Delivery Ground getting return all of commited details
                                    'that is why we used logic on second option...
                                    temp_isFREDGround = commitdetail.ServiceType = RateService_v12.ServiceType.GROUND_HOME_DELIVERY _
                                                        And FEDEX.Ground = my_available_service.ServiceCode
                                    If getServiceType_RateService(my_available_service.ServiceCode, shipFromCountryCode, shipToCountryCode) _
                                        = commitdetail.ServiceType Or temp_isFREDGround Then

                                        Print_("Serivce: " & my_available_service.ServiceCode)

                                        ' IsOnlyArrivalTransitTime is True when the reply gives a
                                        ' transit time, which then fills ArrivalTransitTime.
                                        ' Otherwise the commit timestamp and weekday fill
                                        ' ArrivalDate and ArrivalDayOfWeek when each is present.
                                        ' E.g. THREE_DAYS gives the text 3 days and ONE_DAY gives
                                        ' 1 day.
                                        my_available_service.IsOnlyArrivalTransitTime = commitdetail.TransitTimeSpecified
                                        If commitdetail.TransitTimeSpecified Then
                                            If commitdetail.TransitTime = RateService_v12.TransitTimeType.ONE_DAY Then
                                                my_available_service.ArrivalTransitTime = "1 day"
                                            Else
                                                ' getTimeInTransitTypeNumber_RateService returns 0
                                                ' for any transit value it does not list, which
                                                ' shows up here as the text 0 days.
                                                my_available_service.ArrivalTransitTime = _
                                                    String.Format("{0} days", getTimeInTransitTypeNumber_RateService(commitdetail.TransitTime).ToString)
                                            End If
                                            Print_(String.Format("Arrival: in {0}", my_available_service.ArrivalTransitTime))
                                        Else
                                            If commitdetail.CommitTimestampSpecified Then
                                                my_available_service.ArrivalDate = commitdetail.CommitTimestamp
                                                Print_(String.Format("Arrival: {0}", my_available_service.ArrivalDate.ToString))
                                            End If
                                            If commitdetail.DayOfWeekSpecified Then
                                                my_available_service.ArrivalDayOfWeek = commitdetail.DayOfWeek.ToString
                                            End If
                                        End If
                                        ' Exit For leaves only the AvailableServices loop, so a
                                        ' later commit detail that maps to the same service
                                        ' updates it again and the last match wins.
                                        my_available_service.IsServiceAvailable = True
                                        Exit For
                                    End If
                                Next
                            End With
                        Next
                    End If
                Next
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
            Print_(If(eX.Detail?.LastChild?.InnerText, eX.Message))
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response for Rate & TimeInTransit request...", "")
        End Try
        Return returnvalue
    End Function
    Private Function serializeRateRequest2string(ByVal obj As RateService_v12.RateRequest) As String
        Dim returnvalue As String
        Dim req_xml As XmlSerializer = New XmlSerializer(GetType(RateService_v12.RateRequest))
        Dim writer As StringWriter = New StringWriter()
        req_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()

        Return returnvalue
    End Function
    Private Function serializeRateResponse2string(ByVal obj As RateService_v12.RateReply) As String
        Dim returnvalue As String
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(RateService_v12.RateReply))
        Dim writer As StringWriter = New StringWriter()
        resp_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()
        Return returnvalue
    End Function
    ''' <summary>
    ''' Turns rate reply XML text, such as a saved Rate_Reply.xml, back into a RateReply. Text that
    ''' does not match the reply type makes Deserialize throw, and nothing here catches it.
    ''' </summary>
    Private Function deserializeRateResponse2object(ByVal xmlsting As String) As RateService_v12.RateReply
        Dim returnvalue As RateService_v12.RateReply
        '
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(RateService_v12.RateReply))
        Dim reader As StringReader = New StringReader(xmlsting)
        returnvalue = CType(resp_xml.Deserialize(reader), RateService_v12.RateReply)
        reader.Close()
        Return returnvalue
    End Function

#End Region

#Region "Address Validation Service"
    ''' <summary>
    ''' Validates contact through the web service, shows the AddressValidation dialog, and returns
    ''' isSaveVerifiedAddress, which is reset to False first and is set nowhere else in this module.
    ''' The contact's ID, company and address fields are backed up into original first and copied
    ''' back from original after the dialog closes, so contact ends up with whatever original holds
    ''' at that point. If the request fails, no dialog appears and contact is left as it was.
    ''' </summary>
    Public Function Submit_AddressValidation(ByRef contact As Object) As Boolean
        isSaveVerifiedAddress = False
        'Copy the original address
        original = New CommonShip._baseContact
        If copy_OriginalAddress(original, contact) Then
            If Request_AddressValidation(contact) Then
                'Show the result form 
                AddressValidation.path2save = FedEx_Data2XML.Path_SaveDocXML
                ' ShowDialog on the form's default instance blocks until the user closes it;
                ' Dispose then releases that instance, so the next call gets a new form.
                AddressValidation.ShowDialog()
                AddressValidation.Dispose()

                copy_OriginalAddress(contact, original)
            End If
        End If

        Return isSaveVerifiedAddress
    End Function

    ''' <summary>
    ''' Backup of the contact's ID, company and address fields made by Submit_AddressValidation.
    ''' read_AddressValidation also reads Addr2 from here when the service returns one street line,
    ''' so it must be set before a validation reply is parsed.
    ''' </summary>
    Public original As CommonShip._baseContact
    ''' <summary>
    ''' Address built from the latest validation reply. It is replaced by a new empty contact at the
    ''' start of every read_AddressValidation, so fields the reply does not carry stay at their
    ''' defaults.
    ''' </summary>
    Public verified As CommonShip._baseContact
    ''' <summary>
    ''' Readable lines describing the latest validation: non-success notifications, country support,
    ''' resolution, classification and the postal and country codes. It is rebuilt on every reply.
    ''' </summary>
    Public verifiedcodes As List(Of String)
    ''' <summary>
    ''' Result flag returned by Submit_AddressValidation. It is cleared at the start of each submit.
    ''' </summary>
    Public isSaveVerifiedAddress As Boolean
    ''' <summary>
    ''' Builds a validation request for one address taken from obj, which has to be a
    ''' CommonShip._baseContact because it is cast with CType, and fills verified and verifiedcodes
    ''' through read_AddressValidation. It returns True when the service returns a non-null reply;
    ''' an address the service cannot resolve still counts as success, and the details are left in
    ''' verifiedcodes.
    ''' </summary>
    Public Function Request_AddressValidation(ByRef obj As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webservice As New AddressValidationService_v2.AddressValidationService
            webservice.Url = FedEx_Data2XML.Connect2ServerURL
            '
            Dim webrequest As New AddressValidationService_v2.AddressValidationRequest()
            Dim webAuthDetail As New AddressValidationService_v2.WebAuthenticationDetail()
            Dim userCredentialParent As New AddressValidationService_v2.WebAuthenticationCredential()
            Dim userCredential As New AddressValidationService_v2.WebAuthenticationCredential()
            '
            If create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, userCredentialParent) Then
                If create_WebAuthenticationCredential(FedEx_Data2XML.Web_UserCredential_Key, FedEx_Data2XML.Web_UserCredential_Pass, userCredential) Then

                    webAuthDetail.ParentCredential = userCredentialParent
                    webAuthDetail.UserCredential = userCredential
                    webrequest.WebAuthenticationDetail = webAuthDetail
                    '
                    Dim clientDetail As New AddressValidationService_v2.ClientDetail()
                    If create_ClientDetail(clientDetail) Then
                        webrequest.ClientDetail = clientDetail
                        '
                        Dim versionId As New AddressValidationService_v2.VersionId()
                        ' Address validation sends service id aval with version 4.0.0.
                        If create_Version("aval", 4, 0, 0, versionId) Then
                            webrequest.Version = versionId
                            '
                            Dim addressToValidate As New AddressValidationService_v2.AddressToValidate()
                            If create_AddressToValidateObject(CType(obj, CommonShip._baseContact), addressToValidate) Then
                                webrequest.AddressesToValidate = {addressToValidate}
                                Dim tsd As New AddressValidationService_v2.TransactionDetail()
                                ' The transaction id is the local date and time as text, so it
                                ' only tells requests apart to the second.
                                tsd.CustomerTransactionId = Date.Now.ToString
                                webrequest.TransactionDetail = tsd
                                '
                                webrequest.InEffectAsOfTimestamp = DateTime.UtcNow
                                webrequest.InEffectAsOfTimestampSpecified = True
                                '
                                If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                                    Dim myRateXmlDoc As New Xml.XmlDocument()
                                    ' serializeRateRequest2string has an overload for
                                    ' AddressValidationRequest, so despite its name this call
                                    ' writes the validation request.
                                    myRateXmlDoc.LoadXml(serializeRateRequest2string(webrequest))
                                    ' Besides the no_xml.txt marker, the save is skipped when
                                    ' Path_SaveDocXML is empty; the other services only check the
                                    ' marker.
                                    If String.Empty <> Path_SaveDocXML Then _
                                        myRateXmlDoc.Save(Path_SaveDocXML & "\AddressValidation_Request.xml")
                                End If
                                returnvalue = read_AddressValidation(webrequest, webservice)
                            End If
                        End If
                    End If
                End If
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a Address Validation request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Calls the service with no Try of its own, so a SOAP fault reaches the catch in
    ''' Request_AddressValidation. verified and verifiedcodes are replaced before the call, so even
    ''' a failed call leaves them empty rather than holding the previous address.
    ''' </summary>
    Private Function read_AddressValidation(ByVal request As AddressValidationService_v2.AddressValidationRequest,
                                            ByVal webservice As AddressValidationService_v2.AddressValidationService) As Boolean
        Dim returnvalue As Boolean = False
        verified = New CommonShip._baseContact
        verifiedcodes = New List(Of String)
        Dim reply As AddressValidationService_v2.AddressValidationReply = webservice.addressValidation(request)
        returnvalue = Not reply Is Nothing
        If returnvalue Then
            Dim myRateXmlDoc As Xml.XmlDocument
            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                myRateXmlDoc = New Xml.XmlDocument()
                myRateXmlDoc.LoadXml(serializeRateResponse2string(reply))
                If String.Empty <> Path_SaveDocXML Then _
                    myRateXmlDoc.Save(Path_SaveDocXML & "\AddressValidation_Reply.xml")
            End If

            'Notifications
            If Not IsNothing(reply.Notifications) Then
                For i As Integer = 0 To reply.Notifications.Length - 1
                    Dim notification As AddressValidationService_v2.Notification = reply.Notifications(i)
                    ' Non-success notifications that have a message are prefixed with their
                    ' severity; any severity other than ERROR, FAILURE or WARNING keeps the
                    ' default NOTE label. Notifications without a message are skipped entirely.
                    If AddressValidationService_v2.NotificationSeverityType.SUCCESS <> notification.Severity Then
                        Dim severitytype As String = "NOTE"
                        If notification.Message IsNot Nothing Then
                            If AddressValidationService_v2.NotificationSeverityType.ERROR = notification.Severity Then
                                severitytype = "ERROR"
                            ElseIf AddressValidationService_v2.NotificationSeverityType.FAILURE = notification.Severity Then
                                severitytype = "FAILURE"
                            ElseIf AddressValidationService_v2.NotificationSeverityType.WARNING = notification.Severity Then
                                severitytype = "WARNING"
                            End If
                            verifiedcodes.Add(String.Format("{0}: {1}", severitytype, notification.Message))
                        End If
                    End If
                Next
            End If

            'Address Results
            If Not IsNothing(reply.AddressResults) Then
                Dim addressresult As AddressValidationService_v2.AddressValidationResult
                For i As Integer = 0 To reply.AddressResults.Length - 1
                    Dim isCountrySupported As Boolean = False
                    Dim isResolved As Boolean = False
                    addressresult = reply.AddressResults(i)
                    If addressresult.Attributes IsNot Nothing Then
                        Dim attribute As AddressValidationService_v2.AddressAttribute
                        For j As Integer = 0 To addressresult.Attributes.Length - 1
                            attribute = addressresult.Attributes(j)
                            ' Attribute names and values are compared upper-cased, so True, true
                            ' and TRUE all count as true. ToUpper is called directly, so a Nothing
                            ' name or value throws and is reported by the caller's catch.
                            If "COUNTRYSUPPORTED" = attribute.Name.ToUpper Then
                                isCountrySupported = (("TRUE" = attribute.Value.ToUpper))
                                If isCountrySupported Then
                                    verifiedcodes.Add("Country Supported: Yes")
                                Else
                                    verifiedcodes.Add("Country is Not Supported!")
                                End If
                            ElseIf "RESOLVED" = attribute.Name.ToUpper Then
                                isResolved = (("TRUE" = attribute.Value.ToUpper))
                                If isResolved Then
                                    verifiedcodes.Add("Address Verified: Yes")
                                Else
                                    verifiedcodes.Add("Address Verified: No")
                                End If
                            End If
                        Next
                    End If
                    ' Nothing is copied into verified unless the country is supported and a
                    ' classification is specified. The residential or business judgement needs the
                    ' address to be resolved as well, while city, state, country, street lines and
                    ' zip are copied for any supported address that carries an EffectiveAddress.
                    If isCountrySupported Then
                        If addressresult.ClassificationSpecified Then
                            If isResolved Then
                                If addressresult.Classification = AddressValidationService_v2.FedExAddressClassificationType.RESIDENTIAL _
                                    Or addressresult.Classification = AddressValidationService_v2.FedExAddressClassificationType.BUSINESS Then
                                    verified.Residential = (addressresult.Classification = AddressValidationService_v2.FedExAddressClassificationType.RESIDENTIAL)
                                    If verified.Residential Then
                                        verifiedcodes.Add("Residential Confirmed: Yes")
                                    Else
                                        verifiedcodes.Add("Business Confirmed: Yes")
                                    End If
                                Else
                                    ' Any classification other than residential or business is
                                    ' reported as unknown and treated as residential.
                                    verifiedcodes.Add("Residential or Business type is Unknown")
                                    verified.Residential = True
                                End If
                            End If
                            If Not addressresult.EffectiveAddress Is Nothing Then
                                Dim effectiveAddr As AddressValidationService_v2.Address = addressresult.EffectiveAddress
                                If Not IsNothing(effectiveAddr.City) Then
                                    verified.City = effectiveAddr.City
                                End If
                                If Not IsNothing(effectiveAddr.PostalCode) Then
                                    ' The postal code only goes into verifiedcodes here;
                                    ' verified.Zip is taken from the parsed postal code's Base
                                    ' further down.
                                    If isResolved Then verifiedcodes.Add(String.Format("Postal Code: {0}", effectiveAddr.PostalCode))
                                End If
                                If Not IsNothing(effectiveAddr.CountryCode) Then
                                    verified.CountryCode = effectiveAddr.CountryCode
                                    If isResolved Then verifiedcodes.Add(String.Format("Country Code: {0}", verified.CountryCode))
                                End If
                                If Not IsNothing(effectiveAddr.StateOrProvinceCode) Then verified.State = effectiveAddr.StateOrProvinceCode
                                'this is a string which represents the street address of the contact.  
                                If Not IsNothing(effectiveAddr.StreetLines) Then
                                    ' With one street line, Addr2 comes from the backup in
                                    ' original; with two or more lines, the first two are used and
                                    ' the rest are dropped; with an empty array both stay unset.
                                    If 1 = effectiveAddr.StreetLines.Length Then
                                        verified.Addr1 = CStr(effectiveAddr.StreetLines(0))
                                        verified.Addr2 = original.Addr2
                                    ElseIf 1 < effectiveAddr.StreetLines.Length Then
                                        verified.Addr1 = effectiveAddr.StreetLines(0)
                                        verified.Addr2 = effectiveAddr.StreetLines(1)
                                    End If
                                End If
                                If Not IsNothing(addressresult.ParsedAddressPartsDetail) Then
                                    If Not IsNothing(addressresult.ParsedAddressPartsDetail.ParsedPostalCode) Then
                                        With addressresult.ParsedAddressPartsDetail.ParsedPostalCode
                                            If Not IsNothing(.[Base]) Then
                                                verified.Zip = .[Base]
                                            End If
                                        End With
                                    End If
                                End If

                            End If
                        End If
                    End If
                Next
            End If
        End If
        Return returnvalue
    End Function
    Private Function serializeRateRequest2string(ByVal obj As AddressValidationService_v2.AddressValidationRequest) As String
        Dim returnvalue As String
        Dim req_xml As XmlSerializer = New XmlSerializer(GetType(AddressValidationService_v2.AddressValidationRequest))
        Dim writer As StringWriter = New StringWriter()
        req_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()

        Return returnvalue
    End Function
    Private Function serializeRateResponse2string(ByVal obj As AddressValidationService_v2.AddressValidationReply) As String
        Dim returnvalue As String
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(AddressValidationService_v2.AddressValidationReply))
        Dim writer As StringWriter = New StringWriter()
        resp_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()
        Return returnvalue
    End Function

#End Region

#Region "Creating Function"

#Region "Address Validation"
    ''' <summary>
    ''' Copies the contact's address into the validation request, always sending two street lines
    ''' even when Addr2 is empty, and marking Residential as specified so the contact's flag is
    ''' always sent. It always returns True.
    ''' </summary>
    Private Function create_AddressToValidateObject(ByVal obj As CommonShip._baseContact, _
                                                    ByRef address As AddressValidationService_v2.AddressToValidate) As Boolean
        Dim returnvalue As Boolean = False
        With address
            .Address = New AddressValidationService_v2.Address()
            With .Address
                .City = obj.City
                .CountryCode = obj.CountryCode
                .CountryName = obj.Country
                .PostalCode = obj.Zip
                .Residential = obj.Residential
                .ResidentialSpecified = True
                .StateOrProvinceCode = obj.State
                .StreetLines = {obj.Addr1, obj.Addr2}
            End With
        End With
        returnvalue = True
        Return returnvalue
    End Function
    ''' <summary>
    ''' Copies ID, company and address fields, not names, phone or email, from obj2 into obj1
    ''' through late binding, so any two objects with these property names will do. It always
    ''' returns True; a missing property throws MissingMemberException instead of returning False.
    ''' </summary>
    Public Function copy_OriginalAddress(ByRef obj1 As Object, ByVal obj2 As Object) As Boolean
        obj1.ContactID = obj2.ContactID
        obj1.CompanyName = obj2.CompanyName
        obj1.Addr1 = obj2.Addr1
        obj1.Addr2 = obj2.Addr2
        obj1.City = obj2.City
        obj1.State = obj2.State
        obj1.Zip = obj2.Zip
        obj1.CountryCode = obj2.CountryCode
        obj1.Residential = obj2.Residential
        Return True
    End Function
#End Region

    ''' <summary>
    ''' Fills Key and Password on any proxy's credential object through late binding, which is why
    ''' one helper serves the registration, ship, rate and validation namespaces. The True result
    ''' only confirms that Key reads back as akey, so an empty or unset setting still passes.
    ''' </summary>
    Public Function create_WebAuthenticationCredential(ByVal akey As String, ByVal pass As String, ByRef obj As Object) As Boolean
        Dim returnvalue As Boolean

        With obj
            .Key = akey
            .Password = pass
            returnvalue = (.Key = akey)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Fills account number, meter number and IntegratorId from settings for any proxy's
    ''' ClientDetail. Because the meter number is included, ship, rate and validation requests all
    ''' need Client_MeterNumber set. The returned check compares the read-back account with the
    ''' setting, which holds for any value, including an empty one.
    ''' </summary>
    Public Function create_ClientDetail(ByRef obj As Object) As Boolean
        Dim returnvalue As Boolean

        With obj
            .AccountNumber = FedEx_Data2XML.CSP_AccountNumber
            .MeterNumber = FedEx_Data2XML.Client_MeterNumber
            .IntegratorId = FedEx_Data2XML.Client_ProductId & FedEx_Data2XML.Client_ProductVersion
            returnvalue = (.AccountNumber = FedEx_Data2XML.CSP_AccountNumber)
        End With

        Return returnvalue
    End Function
    ''' <summary>
    ''' Sets the four version fields on any proxy's VersionId through late binding. Callers in this
    ''' module pass fcas 7, ship 17, crs 18 and aval 4, each with zero intermediate and minor parts.
    ''' </summary>
    Public Function create_Version(ByVal aserviceId As String, ByVal amajor As Integer, ByVal aintermediate As Integer, ByVal aminor As Integer, ByRef obj As Object) As Boolean
        Dim returnvalue As Boolean

        With obj
            .ServiceId = aserviceId
            .Major = amajor
            .Intermediate = aintermediate
            .Minor = aminor
            returnvalue = (.ServiceId = aserviceId)
        End With
        Return returnvalue
    End Function

#Region "Rate & Time-In-Transit Request (v9, v12)"

    ''' <summary>
    ''' Fills the rate RequestedShipment from the shipment: ship date, regular pickup, packaging
    ''' from the first package, the shipper with the CSP account, the recipient without an account,
    ''' special services, the rate request type and, for international shipments with an invoice,
    ''' customs detail. No ServiceType is set here, and process_Rate_Response walks every
    ''' RateReplyDetail the service returns. It always returns True.
    ''' </summary>
    Private Function create_RateRequestObject(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef shipRequest As RateService_v12.RequestedShipment) As Boolean
        Dim returnvalue As Boolean = False
        With shipRequest
            .ShipTimestamp = obj.CarrierService.ShipDate
            ' The Specified flags are set so the ship date and pickup type are serialized into the
            ' rate request.
            .ShipTimestampSpecified = True
            .DropoffType = RateService_v12.DropoffType.REGULAR_PICKUP
            .DropoffTypeSpecified = True
            Dim package As CommonShip._baseShipmentPackage = obj.Packages(1)
            .PackagingType = getPackagingType_RateService(package.PackagingType)
            '
            .Shipper = create_ContactParty_RateService(obj.ShipFromContact, FedEx_Data2XML.CSP_AccountNumber)
            .Recipient = create_ContactParty_RateService(obj.ShipToContact, String.Empty)
            '
            .SpecialServicesRequested = create_ShipmentSpecialServices_RateService(obj)
            '
            If "PREFERRED" = obj.RateRequestType Then
                .RateRequestTypes = New RateService_v12.RateRequestType() {RateService_v12.RateRequestType.PREFERRED}
            Else
                .RateRequestTypes = New RateService_v12.RateRequestType() {RateService_v12.RateRequestType.LIST}
            End If
            'CustomsClearanceDetail must be added if they are added when service is International...
            If Not obj.CarrierService.IsDomestic AndAlso (Not obj.CommInvoice Is Nothing) Then
                .CustomsClearanceDetail = create_CustomsClearanceDetail_RateService(obj)
            End If
            returnvalue = True
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' An empty accountNo leaves AccountNumber unset, so that party carries no account. Address and
    ''' contact are always attached, since both helpers return True.
    ''' </summary>
    Private Function create_ContactParty_RateService(ByVal obj As CommonShip._baseContact, ByVal accountNo As String) As RateService_v12.Party
        Dim returnvalue As New RateService_v12.Party()
        Dim addr As New RateService_v12.Address()
        Dim cont As New RateService_v12.Contact()
        With returnvalue
            If accountNo = String.Empty Then
                'Nothing
            Else
                .AccountNumber = accountNo
            End If
            If create_Address(obj, addr) Then
                .Address = addr
            End If
            If create_Contact(obj, cont) Then
                .Contact = cont
            End If
        End With
        Return returnvalue
    End Function
    Private Function create_ShipmentSpecialServices_RateService(ByVal obj As CommonShip._baseShipment) As RateService_v12.ShipmentSpecialServicesRequested
        Dim returnvalue As New RateService_v12.ShipmentSpecialServicesRequested()
        With returnvalue
            ' The array has one slot per carrier-service surcharge, slot i - 1 for surcharge i. A
            ' surcharge that is Nothing, hidden or not recognised leaves its slot at the enum's
            ' zero value, and the whole array is sent.
            Dim fedexSD(obj.CarrierService.ServiceSurcharges.Count - 1) As ShipService_v12.ShipmentSpecialServiceType
            For i As Integer = 1 To obj.CarrierService.ServiceSurcharges.Count
                Dim thisShipmentSD As CommonShip._baseServiceSurcharge = obj.CarrierService.ServiceSurcharges.Item(i)
                If Not IsNothing(thisShipmentSD) AndAlso _
                    thisShipmentSD.IsToShow Then
                    If getShipmentSpecialServiceType_RateService(thisShipmentSD.Name, fedexSD(i - 1)) Then
                        ' Cases with no statements add no detail block; the selected type is still
                        ' sent in the array.
                        Select Case fedexSD(i - 1)
                            Case ShipService_v12.ShipmentSpecialServiceType.ELECTRONIC_TRADE_DOCUMENTS
                                'Not Supported TradeDocument and NotValidTypeCode Errors
                            Case ShipService_v12.ShipmentSpecialServiceType.COD
                                'COD error if the SHIPPING Account is Charged (Payer is a Responsible Party (SHPR) and Rule is a SOLE)
                            Case ShipService_v12.ShipmentSpecialServiceType.FUTURE_DAY_SHIPMENT
                            Case ShipService_v12.ShipmentSpecialServiceType.HOLD_AT_LOCATION
                                .HomeDeliveryPremiumDetail = create_HomeDeliveryPremiumDetail_RateService(obj, GetHomeDeliveryPremiumType(thisShipmentSD.Description))
                            Case ShipService_v12.ShipmentSpecialServiceType.DO_NOT_STACK_PALLETS
                            Case ShipService_v12.ShipmentSpecialServiceType.FREIGHT_TO_COLLECT
                            Case ShipService_v12.ShipmentSpecialServiceType.RETURN_SHIPMENT
                            Case ShipService_v12.ShipmentSpecialServiceType.SATURDAY_DELIVERY
                                'Saturday Delivery error message?  Yes - when SD is on a Non-US charged to=SENDER
                        End Select
                    End If
                End If
            Next
            .SpecialServiceTypes = fedexSD
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' The date comes from the carrier service's delivery date and the phone from the recipient;
    ''' both Specified flags are set so the date and the premium type are serialized.
    ''' </summary>
    Private Function create_HomeDeliveryPremiumDetail_RateService(ByVal obj As CommonShip._baseShipment, ByVal type As RateService_v12.HomeDeliveryPremiumType) As RateService_v12.HomeDeliveryPremiumDetail
        Dim returnvalue As New RateService_v12.HomeDeliveryPremiumDetail()
        With returnvalue
            .Date = obj.CarrierService.DeliveryDate
            .DateSpecified = True
            .PhoneNumber = obj.ShipToContact.Tel
            .HomeDeliveryPremiumType = type
            .HomeDeliveryPremiumTypeSpecified = True
        End With
        Return returnvalue
    End Function
    Private Function create_LabelSpecification_RateService() As RateService_v12.LabelSpecification
        Dim returnvalue As New RateService_v12.LabelSpecification()
        Dim label As ShipService_v12.LabelSpecification = create_LabelSpecification()
        With label
            .LabelFormatType = ShipService_v12.LabelFormatType.COMMON2D
            .ImageTypeSpecified = True
            If Contains(FedEx_Data2XML.LabelImageType, "Thermal", False) Then
                .ImageType = ShipService_v12.ShippingDocumentImageType.DPL
                .LabelStockType = ShipService_v12.LabelStockType.PAPER_85X11_TOP_HALF_LABEL
                .LabelStockTypeSpecified = True
                .LabelPrintingOrientation = ShipService_v12.LabelPrintingOrientationType.BOTTOM_EDGE_OF_TEXT_FIRST
                .LabelPrintingOrientationSpecified = True
            Else
                .ImageType = ShipService_v12.ShippingDocumentImageType.EPL2
            End If
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' company starts as a new empty contact and is passed to GetPaymentType, and that same object
    ''' becomes the payor's party. A payor is attached only for SENDER payment or the
    ''' RECIPIENT-TEST-ONLY type, always with Client_AccountNumber.
    ''' </summary>
    Private Function create_Payment_RateService(ByVal type As String, ByVal obj As CommonShip._baseShipment) As RateService_v12.Payment
        Dim returnvalue As New RateService_v12.Payment()
        With returnvalue
            Dim company As New CommonShip._baseContact()
            .PaymentType = GetPaymentType(type, obj, company)
            Dim account As String = String.Empty
            If .PaymentType = RateService_v12.PaymentType.SENDER Or
                type = "RECIPIENT-TEST-ONLY" Then
                account = FedEx_Data2XML.Client_AccountNumber
                .Payor = create_Payor_RateSevice(company, account)
            End If
        End With
        Return returnvalue
    End Function
    Private Function create_Payor_RateSevice(ByVal obj As CommonShip._baseContact, ByVal accountNo As String) As RateService_v12.Payor
        Dim returnvalue As New RateService_v12.Payor()
        With returnvalue
            .ResponsibleParty = create_ContactParty_RateService(obj, accountNo)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' AmountSpecified is set so the amount is always serialized, zero included; the ship-side
    ''' create_Money sets no such flag.
    ''' </summary>
    Private Function create_Money_RateService(ByVal amount As Decimal, ByVal currencytype As String) As RateService_v12.Money
        Dim returnvalue As New RateService_v12.Money()
        With returnvalue
            .Amount = amount
            .AmountSpecified = True
            .Currency = currencytype
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Units are KG only for the text KG in any case; every other value, such as LBS or an empty
    ''' string, becomes LB. units must not be Nothing, since ToUpper is called on it.
    ''' </summary>
    Private Function create_Weight_RateService(ByVal weight As Double, ByVal units As String) As RateService_v12.Weight
        Dim returnvalue As New RateService_v12.Weight()

        With returnvalue
            If "KG" = units.ToUpper Then
                .Units = RateService_v12.WeightUnits.KG
            Else
                .Units = RateService_v12.WeightUnits.LB
            End If
            .UnitsSpecified = True
            .Value = weight
            .ValueSpecified = True
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Units come from the first package alone, and Weight_LBs of every package is added, e.g.
    ''' packages of 2.5 and 4 give 6.5 in the first package's units. With no packages, an empty
    ''' Weight with no Specified flags is returned.
    ''' </summary>
    Private Function create_TotalWeight_RateService(ByVal shipment As CommonShip._baseShipment) As RateService_v12.Weight
        Dim returnvalue As New RateService_v12.Weight()
        If shipment.Packages.Count > 0 Then
            With returnvalue
                'when PackageCount = 1 ....
                If "KG" = shipment.Packages(1).Weight_Units.ToUpper Then
                    .Units = RateService_v12.WeightUnits.KG
                Else
                    .Units = RateService_v12.WeightUnits.LB
                End If
                .UnitsSpecified = True
                Dim package As CommonShip._baseShipmentPackage
                For i As Integer = 1 To shipment.Packages.Count
                    package = shipment.Packages(i)
                    .Value += package.Weight_LBs

                Next
                .ValueSpecified = True
            End With
        End If
        Return returnvalue
    End Function
    ''' <summary>
    ''' Builds the line item for package siquenceno, a 1-based position in shipment.Packages:
    ''' insured value from the declared value, weight, dimensions, the package id as customer
    ''' reference, and package special services. SequenceNumber is the position as text, e.g. 3
    ''' gives "3".
    ''' </summary>
    Private Function create_RequestedPackageLineItem_RateService(ByVal shipment As CommonShip._baseShipment, ByVal siquenceno As Integer) As RateService_v12.RequestedPackageLineItem
        Dim returnvalue As New RateService_v12.RequestedPackageLineItem()
        Dim package As CommonShip._baseShipmentPackage = shipment.Packages(siquenceno)
        With returnvalue
            .InsuredValue = create_Money_RateService(package.DeclaredValue, package.Currency_Type)
            .SequenceNumber = siquenceno.ToString
            .GroupPackageCount = siquenceno.ToString
            .Weight = create_Weight_RateService(package.Weight_LBs, package.Weight_Units)
            .Dimensions = create_Dimensions_RateService(package)
            .CustomerReferences = {create_CustomerReference_RateService(package)}
            .SpecialServicesRequested = create_PackageSpecialServices_RateService(package, shipment.ShipperContact)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Each dimension is sent as the ToString of its value, and units become CM only for the text
    ''' CM in any case, IN otherwise.
    ''' </summary>
    Private Function create_Dimensions_RateService(ByVal obj As CommonShip._baseShipmentPackage) As RateService_v12.Dimensions
        Dim returnvalue As New RateService_v12.Dimensions()
        With returnvalue
            .Length = obj.Dim_Length.ToString
            .Width = obj.Dim_Width.ToString
            .Height = obj.Dim_Height.ToString
            If "CM" = obj.Dim_Units.ToUpper Then
                .Units = RateService_v12.LinearUnits.CM
            Else
                .Units = RateService_v12.LinearUnits.IN
            End If
            .UnitsSpecified = True
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' The package id goes out as the customer reference, the same id used for the transaction id
    ''' and dump file names.
    ''' </summary>
    Private Function create_CustomerReference_RateService(ByVal obj As CommonShip._baseShipmentPackage) As RateService_v12.CustomerReference
        Dim returnvalue As New RateService_v12.CustomerReference()
        With returnvalue
            .CustomerReferenceType = RateService_v12.CustomerReferenceType.CUSTOMER_REFERENCE
            .CustomerReferenceTypeSpecified = True
            .Value = obj.PackageID
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Package special services use the same slot layout as the shipment list. Only
    ''' SIGNATURE_OPTION and DRY_ICE add detail blocks; DRY_ICE reads obj.DryIce, so a package
    ''' marked for dry ice must carry that object.
    ''' </summary>
    Private Function create_PackageSpecialServices_RateService(ByVal obj As CommonShip._baseShipmentPackage, codContact As CommonShip._baseContact) As RateService_v12.PackageSpecialServicesRequested
        Dim returnvalue As New RateService_v12.PackageSpecialServicesRequested()
        With returnvalue
            Dim fedexPSD(obj.ServiceSurcharges.Count - 1) As ShipService_v12.PackageSpecialServiceType
            For i As Integer = 1 To obj.ServiceSurcharges.Count
                Dim thisPackageSD As CommonShip._baseServiceSurcharge = obj.ServiceSurcharges.Item(i)
                If Not IsNothing(thisPackageSD) AndAlso _
                    thisPackageSD.IsToShow AndAlso _
                    GetPackageSpecialServiceType(thisPackageSD.Name, fedexPSD(i - 1)) Then
                    Select Case fedexPSD(i - 1)
                        Case ShipService_v12.PackageSpecialServiceType.COD
                            'Not Supported with Shipment Level Error
                        Case ShipService_v12.PackageSpecialServiceType.DANGEROUS_GOODS
                        Case ShipService_v12.PackageSpecialServiceType.SIGNATURE_OPTION
                            .SignatureOptionDetail = create_SignatureOptionDetail_RateService(thisPackageSD)
                        Case ShipService_v12.PackageSpecialServiceType.DRY_ICE
                            .DryIceWeight = create_Weight_RateService(obj.DryIce.Weight, obj.DryIce.WeightUnits)
                    End Select
                End If
            Next
            .SpecialServiceTypes = fedexPSD
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' The signature option type is chosen by GetSignatureOptionType from the surcharge's
    ''' description, not its name.
    ''' </summary>
    Private Function create_SignatureOptionDetail_RateService(ByVal obj As CommonShip._baseServiceSurcharge) As RateService_v12.SignatureOptionDetail
        Dim returnvalue As New RateService_v12.SignatureOptionDetail()
        With returnvalue
            .OptionType = GetSignatureOptionType(obj.Description)
            .OptionTypeSpecified = True
        End With
        Return returnvalue
    End Function

    ''' <summary>
    ''' Maps a surcharge name to a shipment special service by keyword tests in a fixed order, so
    ''' the first match wins: e.g. Saturday Delivery passes the Saturday and Delivery test before
    ''' any later one, and Home Delivery gives HOME_DELIVERY_PREMIUM. Returns False and leaves type
    ''' unchanged when no rule matches.
    ''' </summary>
    Private Function getShipmentSpecialServiceType_RateService(ByVal optionType As String, ByRef type As RateService_v12.ShipmentSpecialServiceType) As Boolean
        Dim returnvalue As Boolean = True
        If Contains(optionType, "COD", True) Then
            'WebException: The request failed with HTTP status 414: Request-URI Too Long
            type = RateService_v12.ShipmentSpecialServiceType.COD
        ElseIf Contains(optionType, "Dry", False) AndAlso
            Contains(optionType, "Ice", False) Then
            type = RateService_v12.ShipmentSpecialServiceType.DRY_ICE
        ElseIf Contains(optionType, "EMAIL", False) Then
            type = RateService_v12.ShipmentSpecialServiceType.EMAIL_NOTIFICATION
        ElseIf Contains(optionType, "Home", False) AndAlso
            Contains(optionType, "Delivery", False) Then
            type = RateService_v12.ShipmentSpecialServiceType.HOME_DELIVERY_PREMIUM
        ElseIf Contains(optionType, "Saturday", False) AndAlso
            Contains(optionType, "Delivery", False) Then
            type = RateService_v12.ShipmentSpecialServiceType.SATURDAY_DELIVERY
        ElseIf Contains(optionType, "Saturday", False) AndAlso
            Contains(optionType, "Pickup", False) Then
            type = RateService_v12.ShipmentSpecialServiceType.SATURDAY_PICKUP
        ElseIf Contains(optionType, "HOLD", False) AndAlso
            Contains(optionType, "LOCATION", False) Then
            type = RateService_v12.ShipmentSpecialServiceType.HOLD_AT_LOCATION
        ElseIf Contains(optionType, "Future", False) AndAlso
            Contains(optionType, "Day", False) Then
            type = RateService_v12.ShipmentSpecialServiceType.FUTURE_DAY_SHIPMENT
        ElseIf Contains(optionType, "INSIDE", False) AndAlso
            Contains(optionType, "DELIVERY", False) Then
            type = RateService_v12.ShipmentSpecialServiceType.INSIDE_DELIVERY
        ElseIf Contains(optionType, "INSIDE", False) AndAlso
            Contains(optionType, "PICKUP", False) Then
            type = RateService_v12.ShipmentSpecialServiceType.INSIDE_PICKUP
        Else
            returnvalue = False
        End If
        Return returnvalue
    End Function
    ''' <summary>
    ''' Defaults to YOUR_PACKAGING. Tests run in order, so Letter or Env wins over everything, and a
    ''' name with Box and 10kg becomes FEDEX_10KG_BOX before the plain Box rule is reached.
    ''' </summary>
    Private Function getPackagingType_RateService(ByVal srPackagingType As String) As RateService_v12.PackagingType
        Dim returnvalue As RateService_v12.PackagingType = RateService_v12.PackagingType.YOUR_PACKAGING
        If Contains(srPackagingType, "Letter", False) Or
            Contains(srPackagingType, "Env", False) Then
            returnvalue = RateService_v12.PackagingType.FEDEX_ENVELOPE
        ElseIf Contains(srPackagingType, "Box", False) And
            Contains(srPackagingType, "10kg", False) Then
            returnvalue = RateService_v12.PackagingType.FEDEX_10KG_BOX
        ElseIf Contains(srPackagingType, "Box", False) And
            Contains(srPackagingType, "25kg", False) Then
            returnvalue = RateService_v12.PackagingType.FEDEX_25KG_BOX
        ElseIf Contains(srPackagingType, "Box", False) Then
            returnvalue = RateService_v12.PackagingType.FEDEX_BOX
        ElseIf Contains(srPackagingType, "Pak", False) Then
            returnvalue = RateService_v12.PackagingType.FEDEX_PAK
        ElseIf Contains(srPackagingType, "Tube", False) Then
            returnvalue = RateService_v12.PackagingType.FEDEX_TUBE
        End If
        Return returnvalue
    End Function
    ''' <summary>
    ''' Returns the service code as text for a service abbreviation; any abbreviation not listed
    ''' falls to GROUND_HOME_DELIVERY.
    ''' </summary>
    Private Function getServiceTypeCode_RateService(ByVal serviceABBR As String) As String
        Dim returnvalue As String = "GROUND_HOME_DELIVERY"
        Select Case serviceABBR
            Case FEDEX.Ground, FEDEX.CanadaGround 'US & CanadaGround
                returnvalue = "FEDEX_GROUND"
            Case FEDEX.FirstOvernight
                returnvalue = "FIRST_OVERNIGHT"
            Case FEDEX.SecondDay
                returnvalue = "FEDEX_2_DAY"
            Case FEDEX.SecondDayAM
                returnvalue = "FEDEX_2_DAY_AM"
            Case FEDEX.Priority
                returnvalue = "PRIORITY_OVERNIGHT"
            Case FEDEX.Standard
                returnvalue = "STANDARD_OVERNIGHT"
            Case FEDEX.Saver
                returnvalue = "FEDEX_EXPRESS_SAVER"
            Case FEDEX.Intl_First
                returnvalue = "INTERNATIONAL_FIRST"
            Case FEDEX.Intl_Priority
                returnvalue = "INTERNATIONAL_PRIORITY"
            Case FEDEX.Intl_Economy
                returnvalue = "INTERNATIONAL_ECONOMY"
            Case FEDEX.Freight_1Day
                returnvalue = "FEDEX_1_DAY_FREIGHT"
            Case FEDEX.Freight_2Day
                returnvalue = "FEDEX_2_DAY_FREIGHT"
            Case FEDEX.Freight_3Day
                returnvalue = "FEDEX_3_DAY_FREIGHT"
        End Select
        Return returnvalue
    End Function
    ''' <summary>
    ''' Maps ONE_DAY through TWENTY_DAYS to 1 through 20; any other value gives 0.
    ''' </summary>
    Private Function getTimeInTransitTypeNumber_RateService(ByVal type As RateService_v12.TransitTimeType) As Long
        Dim returnvalue As Long = 0
        Select Case type
            Case RateService_v12.TransitTimeType.ONE_DAY
                Return 1
            Case RateService_v12.TransitTimeType.TWO_DAYS
                Return 2
            Case RateService_v12.TransitTimeType.THREE_DAYS
                Return 3
            Case RateService_v12.TransitTimeType.FOUR_DAYS
                Return 4
            Case RateService_v12.TransitTimeType.FIVE_DAYS
                Return 5
            Case RateService_v12.TransitTimeType.SIX_DAYS
                Return 6
            Case RateService_v12.TransitTimeType.SEVEN_DAYS
                Return 7
            Case RateService_v12.TransitTimeType.EIGHT_DAYS
                Return 8
            Case RateService_v12.TransitTimeType.NINE_DAYS
                Return 9
            Case RateService_v12.TransitTimeType.TEN_DAYS
                Return 10
            Case RateService_v12.TransitTimeType.ELEVEN_DAYS
                Return 11
            Case RateService_v12.TransitTimeType.TWELVE_DAYS
                Return 12
            Case RateService_v12.TransitTimeType.THIRTEEN_DAYS
                Return 13
            Case RateService_v12.TransitTimeType.FOURTEEN_DAYS
                Return 14
            Case RateService_v12.TransitTimeType.FIFTEEN_DAYS
                Return 15
            Case RateService_v12.TransitTimeType.SIXTEEN_DAYS
                Return 16
            Case RateService_v12.TransitTimeType.SEVENTEEN_DAYS
                Return 17
            Case RateService_v12.TransitTimeType.EIGHTEEN_DAYS
                Return 18
            Case RateService_v12.TransitTimeType.NINETEEN_DAYS
                Return 19
            Case RateService_v12.TransitTimeType.TWENTY_DAYS
                Return 20
        End Select
        Return returnvalue
    End Function
    ''' <summary>
    ''' Any abbreviation not listed falls through to GROUND_HOME_DELIVERY. Priority and Saver depend
    ''' on the destination: a PR destination turns Priority into INTERNATIONAL_PRIORITY and Saver
    ''' into INTERNATIONAL_ECONOMY.
    ''' </summary>
    Private Function getServiceType_RateService(ByVal serviceABBR As String, ByVal shipFromCountryCode As String, ByVal shipToCountryCode As String) As RateService_v12.ServiceType
        'Default Service Type...
        Dim returnvalue As RateService_v12.ServiceType = RateService_v12.ServiceType.GROUND_HOME_DELIVERY
        Select Case serviceABBR
            Case FEDEX.Ground, FEDEX.CanadaGround 'US & CanadaGround
                Return RateService_v12.ServiceType.FEDEX_GROUND
            Case FEDEX.FirstOvernight
                Return RateService_v12.ServiceType.FIRST_OVERNIGHT
            Case FEDEX.SecondDay
                Return RateService_v12.ServiceType.FEDEX_2_DAY
            Case FEDEX.SecondDayAM
                Return RateService_v12.ServiceType.FEDEX_2_DAY_AM
            Case FEDEX.Priority
                If "PR" = shipToCountryCode Then
                    Return RateService_v12.ServiceType.INTERNATIONAL_PRIORITY
                Else
                    Return RateService_v12.ServiceType.PRIORITY_OVERNIGHT
                End If
            Case FEDEX.Standard
                Return RateService_v12.ServiceType.STANDARD_OVERNIGHT
            Case FEDEX.Saver
                If "PR" = shipToCountryCode Then
                    Return RateService_v12.ServiceType.INTERNATIONAL_ECONOMY
                Else
                    Return RateService_v12.ServiceType.FEDEX_EXPRESS_SAVER
                End If
            Case FEDEX.Intl_First
                Return RateService_v12.ServiceType.INTERNATIONAL_FIRST
            Case FEDEX.Intl_Priority
                Return RateService_v12.ServiceType.INTERNATIONAL_PRIORITY
            Case FEDEX.Intl_Economy
                Return RateService_v12.ServiceType.INTERNATIONAL_ECONOMY
            Case FEDEX.Freight_1Day
                Return RateService_v12.ServiceType.FEDEX_1_DAY_FREIGHT
            Case FEDEX.Freight_2Day
                Return RateService_v12.ServiceType.FEDEX_2_DAY_FREIGHT
            Case FEDEX.Freight_3Day
                Return RateService_v12.ServiceType.FEDEX_3_DAY_FREIGHT
        End Select
        Return returnvalue
    End Function
    ''' <summary>
    ''' Returns an empty detail when there is no invoice. Otherwise it fills duties payment,
    ''' document content, customs and insurance values, the commercial invoice, the export detail
    ''' and one commodity per invoice item, in list order. A TypeOfContents containing documents
    ''' gives DOCUMENTS_ONLY; anything else gives NON_DOCUMENTS.
    ''' </summary>
    Private Function create_CustomsClearanceDetail_RateService(ByVal obj As CommonShip._baseShipment) As RateService_v12.CustomsClearanceDetail
        Dim returnvalue As New RateService_v12.CustomsClearanceDetail()

        If Not obj.CommInvoice Is Nothing Then
            Dim invoice As CommonShip._baseCommInvoice = obj.CommInvoice
            With returnvalue
                .DutiesPayment = create_Payment_RateService(invoice.DutiesPaymentType, obj)
                If Contains(invoice.TypeOfContents, "documents", False) Then
                    .DocumentContent = RateService_v12.InternationalDocumentContentType.DOCUMENTS_ONLY
                Else
                    .DocumentContent = RateService_v12.InternationalDocumentContentType.NON_DOCUMENTS
                End If
                .DocumentContentSpecified = True
                .CustomsValue = create_Money_RateService(invoice.CustomsValue, invoice.CurrencyType)
                .InsuranceCharges = create_Money_RateService(invoice.InsuranceCharge, invoice.CurrencyType)
                .CommercialInvoice = create_CommercialInvoice_RateService(obj.CommInvoice)
                .ExportDetail = create_ExportDetail_RateService(invoice)
                If (Not obj.CommInvoice.CommoditiesList Is Nothing) Then
                    ' CommoditiesList is 1-based while the array is 0-based, so item i goes to
                    ' slot i - 1; an empty list gives a zero-length array.
                    Dim commodities(obj.CommInvoice.CommoditiesList.Count - 1) As RateService_v12.Commodity
                    Dim invoiceItem As CommonShip._baseCommodities
                    For i As Integer = 1 To obj.CommInvoice.CommoditiesList.Count
                        invoiceItem = obj.CommInvoice.CommoditiesList.Item(i)
                        commodities(i - 1) = create_Commodity_RateService(invoiceItem, invoice.CurrencyType)
                    Next
                    .Commodities = commodities
                End If
            End With
        End If

        Return returnvalue
    End Function
    ''' <summary>
    ''' Comments always becomes a one-element array, even when the text is empty. Purpose is always
    ''' set here, whereas the ship-side version leaves it out for NOT_SOLD.
    ''' </summary>
    Private Function create_CommercialInvoice_RateService(ByVal obj As CommonShip._baseCommInvoice) As RateService_v12.CommercialInvoice
        Dim returnvalue As New RateService_v12.CommercialInvoice()
        With returnvalue
            .Comments = {obj.Comments}
            .FreightCharge = create_Money_RateService(obj.FreightCharge, obj.CurrencyType)
            .TaxesOrMiscellaneousCharge = create_Money_RateService(obj.TaxesOrMiscCharge, obj.CurrencyType)
            .Purpose = GetPurposeOfShipmentType(obj.TypeOfContents)
            .PurposeSpecified = True
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' The B13A option is set only when GetB13AFilingOptionType recognises the invoice's value; no
    ''' compliance statement is added here, unlike the ship-side create_ExportDetail.
    ''' </summary>
    Private Function create_ExportDetail_RateService(ByVal obj As CommonShip._baseCommInvoice) As RateService_v12.ExportDetail
        Dim returnvalue As New RateService_v12.ExportDetail()
        With returnvalue
            Dim b13AFO As ShipService_v12.B13AFilingOptionType
            If GetB13AFilingOptionType(obj.B13AFilingOption, b13AFO) Then
                .B13AFilingOptionSpecified = True
                .B13AFilingOption = b13AFO
            End If
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' NumberOfPieces is fixed at 1 for every commodity, whatever the quantity; the quantity is
    ''' sent as text.
    ''' </summary>
    Private Function create_Commodity_RateService(obj As CommonShip._baseCommodities, ByVal currencytype As String) As RateService_v12.Commodity
        Dim returnvalue As New RateService_v12.Commodity
        With returnvalue
            .NumberOfPieces = "1"
            .Description = obj.Item_Description
            .CountryOfManufacture = obj.Item_CountryOfOrigin
            .Weight = create_Weight_RateService(obj.Item_Weight, obj.Item_WeightUnits)
            .Quantity = obj.Item_Quantity.ToString
            .QuantityUnits = obj.Item_UnitsOfMeasure
            .UnitPrice = create_Money_RateService(obj.Item_UnitPrice, currencytype)
            .CustomsValue = create_Money_RateService(obj.Item_CustomsValue, currencytype)
        End With
        Return returnvalue
    End Function

#End Region

#Region "'Register Web CSP User' Service"

    ''' <summary>
    ''' Late-bound address filler without the Residential flag, used for the registration and
    ''' subscription addresses. It always returns True.
    ''' </summary>
    Public Function create_RegAddress(ByVal obj As CommonShip._baseContact, ByRef address As Object) As Boolean
        Dim returnvalue As Boolean = False
        With address
            .City = obj.City
            .CountryCode = obj.CountryCode
            .CountryName = obj.Country
            .PostalCode = obj.Zip
            .StateOrProvinceCode = obj.State
            .StreetLines = {obj.Addr1, obj.Addr2}
        End With
        returnvalue = True
        Return returnvalue
    End Function

#End Region

#Region "'Subscription' Service"

    ''' <summary>
    ''' The same party layout as the rate and ship versions, but with the registration proxy's types
    ''' and create_RegAddress for the address.
    ''' </summary>
    Private Function create_ContactParty_RegistrationService(ByVal obj As CommonShip._baseContact, ByVal accountNo As String) As RegistrationService_v2.Party
        Dim returnvalue As New RegistrationService_v2.Party()
        Dim addr As New RegistrationService_v2.Address()
        Dim cont As New RegistrationService_v2.Contact()
        With returnvalue
            If accountNo = String.Empty Then
                'Nothing
            Else
                .AccountNumber = accountNo
            End If
            If create_RegAddress(obj, addr) Then
                .Address = addr
            End If
            If create_Contact(obj, cont) Then
                .Contact = cont
            End If
        End With
        Return returnvalue
    End Function

#End Region

#Region "'Line Items' Services"
    ''' <summary>
    ''' PersonName gets the combined FNameLName value. Used for every Party contact and for the
    ''' hold-at-location contact; it always returns True.
    ''' </summary>
    Public Function create_Contact(ByVal obj As CommonShip._baseContact, ByRef contact As Object) As Boolean
        With contact
            .CompanyName = obj.CompanyName
            .EMailAddress = obj.Email
            .FaxNumber = obj.Fax
            .PersonName = obj.FNameLName
            .PhoneNumber = obj.Tel
        End With
        Return True
    End Function
    ''' <summary>
    ''' Like create_RegAddress, but also sends Residential with its Specified flag; used for rate
    ''' and ship parties and for the hold-at-location address. It always returns True.
    ''' </summary>
    Public Function create_Address(ByVal obj As CommonShip._baseContact, ByRef address As Object) As Boolean
        With address
            .City = obj.City
            .CountryCode = obj.CountryCode
            .CountryName = obj.Country
            .PostalCode = obj.Zip
            .Residential = obj.Residential
            .ResidentialSpecified = True
            .StateOrProvinceCode = obj.State
            .StreetLines = {obj.Addr1, obj.Addr2}
        End With
        Return True
    End Function
#End Region

#Region "Ship-A-Package Service - (v12, v14)"

    ''' <summary>
    ''' Ship counterpart of create_RateRequestObject. Besides the shared fields it sets ServiceType
    ''' from the carrier service abbreviation, the shipping charges payment from
    ''' FedEx_Data2XML.PaymentType, and the label specification, and it adds customs detail for
    ''' every non-domestic shipment. It always returns True.
    ''' </summary>
    Private Function create_RequestObject(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef shipRequest As ShipService_v12.RequestedShipment) As Boolean
        Dim returnvalue As Boolean = False
        With shipRequest
            .ShipTimestamp = obj.CarrierService.ShipDate
            .DropoffType = ShipService_v12.DropoffType.REGULAR_PICKUP
            ' The ship side maps the service and packaging through FedEx_Data2XML's own functions,
            ' separate from the _RateService mappers in this module.
            .ServiceType = FedEx_Data2XML.GetServiceType(obj.CarrierService.ServiceABBR)
            ' Packaging type for the whole shipment comes from the first package only.
            Dim package As CommonShip._baseShipmentPackage = obj.Packages(1)
            .PackagingType = FedEx_Data2XML.GetPackagingType(package.PackagingType)
            '
            .Shipper = create_ContactParty_ShipService(obj.ShipFromContact, FedEx_Data2XML.CSP_AccountNumber)
            .Recipient = create_ContactParty_ShipService(obj.ShipToContact, String.Empty)
            '
            .ShippingChargesPayment = create_Payment(FedEx_Data2XML.PaymentType, obj)
            .SpecialServicesRequested = create_ShipmentSpecialServices(obj)
            .LabelSpecification = create_LabelSpecification()
            '
            If "PREFERRED" = obj.RateRequestType Then
                .RateRequestTypes = New ShipService_v12.RateRequestType() {ShipService_v12.RateRequestType.PREFERRED}
            Else
                .RateRequestTypes = New ShipService_v12.RateRequestType() {ShipService_v12.RateRequestType.LIST}
            End If
            'CustomsClearanceDetail must be added when service is International...
            If Not obj.CarrierService.IsDomestic Then
                .CustomsClearanceDetail = create_CustomsClearanceDetail(obj)
            End If
            returnvalue = True
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Same layout as the rate version, built with the ship proxy's types; without an invoice an
    ''' empty detail is returned.
    ''' </summary>
    Private Function create_CustomsClearanceDetail(ByVal obj As CommonShip._baseShipment) As ShipService_v12.CustomsClearanceDetail
        Dim returnvalue As New ShipService_v12.CustomsClearanceDetail()

        If Not obj.CommInvoice Is Nothing Then
            Dim invoice As CommonShip._baseCommInvoice = obj.CommInvoice
            With returnvalue
                .DutiesPayment = create_Payment(invoice.DutiesPaymentType, obj)
                If Contains(invoice.TypeOfContents, "documents", False) Then
                    .DocumentContent = ShipService_v12.InternationalDocumentContentType.DOCUMENTS_ONLY
                Else
                    .DocumentContent = ShipService_v12.InternationalDocumentContentType.NON_DOCUMENTS
                End If
                .DocumentContentSpecified = True
                .CustomsValue = create_Money(invoice.CustomsValue, invoice.CurrencyType)
                .InsuranceCharges = create_Money(invoice.InsuranceCharge, invoice.CurrencyType)
                .CommercialInvoice = create_CommercialInvoice(obj.CommInvoice)
                .ExportDetail = create_ExportDetail(invoice)
                If (Not obj.CommInvoice.CommoditiesList Is Nothing) Then
                    Dim commodities(obj.CommInvoice.CommoditiesList.Count - 1) As ShipService_v12.Commodity
                    Dim invoiceItem As CommonShip._baseCommodities
                    For i As Integer = 1 To obj.CommInvoice.CommoditiesList.Count
                        invoiceItem = obj.CommInvoice.CommoditiesList.Item(i)
                        commodities(i - 1) = create_Commodity(invoiceItem, invoice.CurrencyType)
                    Next
                    .Commodities = commodities
                End If
            End With
        End If

        Return returnvalue
    End Function
    ''' <summary>
    ''' Each of the three recognised B13A options carries its own fixed ExportComplianceStatement
    ''' literal; any other option gets no statement.
    ''' </summary>
    Private Function create_ExportDetail(ByVal obj As CommonShip._baseCommInvoice) As ShipService_v12.ExportDetail
        Dim returnvalue As New ShipService_v12.ExportDetail()
        With returnvalue
            Dim b13AFO As ShipService_v12.B13AFilingOptionType
            If GetB13AFilingOptionType(obj.B13AFilingOption, b13AFO) Then
                .B13AFilingOptionSpecified = True
                .B13AFilingOption = b13AFO
                If .B13AFilingOption = ShipService_v12.B13AFilingOptionType.FILED_ELECTRONICALLY Then
                    .ExportComplianceStatement = "V121245451XCVXCBNBV1253"
                ElseIf .B13AFilingOption = ShipService_v12.B13AFilingOptionType.SUMMARY_REPORTING Then
                    .ExportComplianceStatement = "DSGFH12"
                ElseIf .B13AFilingOption = ShipService_v12.B13AFilingOptionType.NOT_REQUIRED Then
                    .ExportComplianceStatement = "NO EEI 30.37(f)"
                End If
            End If
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Purpose is included only when it is not NOT_SOLD, and TermsOfSale only when it is not empty.
    ''' Comments always becomes a one-element array.
    ''' </summary>
    Private Function create_CommercialInvoice(ByVal obj As CommonShip._baseCommInvoice) As ShipService_v12.CommercialInvoice
        Dim returnvalue As New ShipService_v12.CommercialInvoice()
        With returnvalue
            .Comments = {obj.Comments}
            .FreightCharge = create_Money(obj.FreightCharge, obj.CurrencyType)
            .TaxesOrMiscellaneousCharge = create_Money(obj.TaxesOrMiscCharge, obj.CurrencyType)
            If GetPurposeOfShipmentType(obj.TypeOfContents) <> ShipService_v12.PurposeOfShipmentType.NOT_SOLD Then
                .Purpose = GetPurposeOfShipmentType(obj.TypeOfContents)
                .PurposeSpecified = True
            End If
            If String.Empty <> obj.TermsOfSale Then
                .TermsOfSale = obj.TermsOfSale
            End If
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' QuantitySpecified is set so the quantity is serialized; NumberOfPieces is fixed at 1.
    ''' </summary>
    Private Function create_Commodity(ByVal obj As CommonShip._baseCommodities, ByVal currencytype As String) As ShipService_v12.Commodity
        Dim returnvalue As New ShipService_v12.Commodity
        With returnvalue
            .NumberOfPieces = "1"
            .Description = obj.Item_Description
            .CountryOfManufacture = obj.Item_CountryOfOrigin
            .Weight = create_Weight(obj.Item_Weight, obj.Item_WeightUnits)
            .Quantity = obj.Item_Quantity.ToString
            .QuantitySpecified = True
            .QuantityUnits = obj.Item_UnitsOfMeasure
            .UnitPrice = create_Money(obj.Item_UnitPrice, currencytype)
            .CustomsValue = create_Money(obj.Item_CustomsValue, currencytype)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' An empty accountNo leaves AccountNumber unset, as for the recipient and the COD recipient;
    ''' address and contact are always attached.
    ''' </summary>
    Private Function create_ContactParty_ShipService(ByVal obj As CommonShip._baseContact, ByVal accountNo As String) As ShipService_v12.Party
        Dim returnvalue As New ShipService_v12.Party()
        Dim addr As New ShipService_v12.Address()
        Dim cont As New ShipService_v12.Contact()
        With returnvalue
            If accountNo = String.Empty Then
                'Nothing
            Else
                .AccountNumber = accountNo
            End If
            If create_Address(obj, addr) Then
                .Address = addr
            End If
            If create_Contact(obj, cont) Then
                .Contact = cont
            End If
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' contact starts as Nothing and is passed to GetPaymentType. A payor is attached for SENDER,
    ''' THIRD_PARTY or the RECIPIENT-TEST-ONLY type, and only when contact is no longer Nothing
    ''' afterwards, always with Client_AccountNumber.
    ''' </summary>
    Private Function create_Payment(ByVal type As String, ByVal obj As CommonShip._baseShipment) As ShipService_v12.Payment
        Dim returnvalue As New ShipService_v12.Payment()
        With returnvalue
            Dim contact As CommonShip._baseContact = Nothing
            .PaymentType = GetPaymentType(type, obj, contact)
            Dim account As String = String.Empty
            If .PaymentType = ShipService_v12.PaymentType.SENDER Or
                .PaymentType = ShipService_v12.PaymentType.THIRD_PARTY Or
                type = "RECIPIENT-TEST-ONLY" Then
                account = FedEx_Data2XML.Client_AccountNumber
                If Not contact Is Nothing Then .Payor = create_Payor(contact, account)
            End If
        End With
        Return returnvalue
    End Function
    Private Function create_Payor(ByVal obj As CommonShip._baseContact, ByVal accountNo As String) As ShipService_v12.Payor
        Dim returnvalue As New ShipService_v12.Payor()
        With returnvalue
            .ResponsibleParty = create_ContactParty_ShipService(obj, accountNo)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Same slot layout as the rate version. EMAIL_NOTIFICATION, COD, HOLD_AT_LOCATION and
    ''' HOME_DELIVERY_PREMIUM each add their detail block; the COD block uses the carrier service's
    ''' ServiceSurchargeCOD with the shipment's ShipperContact as COD recipient.
    ''' </summary>
    Private Function create_ShipmentSpecialServices(ByVal obj As CommonShip._baseShipment) As ShipService_v12.ShipmentSpecialServicesRequested
        Dim returnvalue As New ShipService_v12.ShipmentSpecialServicesRequested()
        With returnvalue
            Dim fedexSD(obj.CarrierService.ServiceSurcharges.Count - 1) As ShipService_v12.ShipmentSpecialServiceType
            Dim thisShipmentSD As CommonShip._baseServiceSurcharge
            Dim codSurcharge As CommonShip._baseServiceSurchargeCOD
            For i As Integer = 1 To obj.CarrierService.ServiceSurcharges.Count
                thisShipmentSD = obj.CarrierService.ServiceSurcharges.Item(i)
                If Not IsNothing(thisShipmentSD) AndAlso
                    thisShipmentSD.IsToShow AndAlso
                    GetShipmentSpecialServiceType(thisShipmentSD.Name, fedexSD(i - 1)) Then
                    Select Case fedexSD(i - 1)
                        Case ShipService_v12.ShipmentSpecialServiceType.EMAIL_NOTIFICATION
                            .EMailNotificationDetail = create_EMailNotificationDetail(obj)
                        Case ShipService_v12.ShipmentSpecialServiceType.COD
                            codSurcharge = obj.CarrierService.ServiceSurchargeCOD
                            .CodDetail = create_CodDetail(codSurcharge, obj.ShipperContact)
                        Case ShipService_v12.ShipmentSpecialServiceType.HOLD_AT_LOCATION
                            .HoldAtLocationDetail = create_HoldAtLocationDetail(obj.HoldAtLocation)
                        Case ShipService_v12.ShipmentSpecialServiceType.HOME_DELIVERY_PREMIUM
                            .HomeDeliveryPremiumDetail = create_HomeDeliveryPremiumDetail(obj, GetHomeDeliveryPremiumType(thisShipmentSD.Description))
                        Case ShipService_v12.ShipmentSpecialServiceType.DRY_ICE
                            'SS - FedEx Ground DryIceSurcharge gets Dry Ice Ground Rate Label error
                        Case ShipService_v12.ShipmentSpecialServiceType.FUTURE_DAY_SHIPMENT
                        Case ShipService_v12.ShipmentSpecialServiceType.SATURDAY_DELIVERY
                        Case ShipService_v12.ShipmentSpecialServiceType.SATURDAY_PICKUP
                            'Pickup only with Express Special Service 
                    End Select
                End If
            Next
            ' The array is assigned after the loop, so unmatched slots are sent with the enum's
            ' zero value.
            .SpecialServiceTypes = fedexSD
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Transportation charges are added to the COD amount only when AddCOD2Total is set. The COD
    ''' recipient party carries no account number.
    ''' </summary>
    Private Function create_CodDetail(ByVal cod As CommonShip._baseServiceSurchargeCOD, ByVal contact As CommonShip._baseContact) As ShipService_v12.CodDetail
        Dim returnvalue As New ShipService_v12.CodDetail()
        With returnvalue
            If cod.AddCOD2Total Then
                .AddTransportationChargesDetail = create_CodAddTransportationChargesDetail(cod)
            End If
            .CollectionType = GetCodCollectionType(cod.PaymentType)
            .CodCollectionAmount = create_Money(cod.Amount, cod.CurrencyType)
            .CodRecipient = create_ContactParty_ShipService(contact, String.Empty)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Charge basis level CURRENT_PACKAGE and rate type ACCOUNT are fixed; only the charge basis
    ''' comes from the COD's ChargeType. All three Specified flags are set so they are serialized.
    ''' </summary>
    Private Function create_CodAddTransportationChargesDetail(ByVal cod As CommonShip._baseServiceSurchargeCOD) As ShipService_v12.CodAddTransportationChargesDetail
        Dim returnvalue As New ShipService_v12.CodAddTransportationChargesDetail
        With returnvalue
            .ChargeBasisSpecified = True
            .ChargeBasis = GetCodAddTransportationChargesType(cod.ChargeType)
            .ChargeBasisLevelSpecified = True
            .ChargeBasisLevel = ShipService_v12.ChargeBasisLevelType.CURRENT_PACKAGE
            .RateTypeBasisSpecified = True
            .RateTypeBasis = ShipService_v12.RateTypeBasisType.ACCOUNT
        End With
        Return returnvalue
    End Function
    Private Function create_Money(ByVal amount As Decimal, ByVal currencytype As String) As ShipService_v12.Money
        Dim returnvalue As New ShipService_v12.Money()
        With returnvalue
            .Amount = amount
            .Currency = currencytype
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' PersonalMessage is the first 120 characters of the shipment comments. Recipients are the
    ''' shipper, the recipient, both or neither, depending on which email is non-empty; with
    ''' neither, Recipients stays unset. Both emails must not be Nothing, since .Length is read on
    ''' them.
    ''' </summary>
    Private Function create_EMailNotificationDetail(ByVal obj As CommonShip._baseShipment) As ShipService_v12.EMailNotificationDetail
        Dim returnvalue As New ShipService_v12.EMailNotificationDetail()
        With returnvalue
            .PersonalMessage = CommonCode._Controls.Left(obj.Comments, 120)
            '
            If 0 <> obj.ShipFromContact.Email.Length And
                0 <> obj.ShipToContact.Email.Length Then
                .Recipients = {create_EMailNotificationRecipient(obj.ShipFromContact, ShipService_v12.EMailNotificationRecipientType.SHIPPER),
                               create_EMailNotificationRecipient(obj.ShipToContact, ShipService_v12.EMailNotificationRecipientType.RECIPIENT)}
            ElseIf 0 <> obj.ShipFromContact.Email.Length Then
                .Recipients = {create_EMailNotificationRecipient(obj.ShipFromContact, ShipService_v12.EMailNotificationRecipientType.SHIPPER)}
            ElseIf 0 <> obj.ShipToContact.Email.Length Then
                .Recipients = {create_EMailNotificationRecipient(obj.ShipToContact, ShipService_v12.EMailNotificationRecipientType.RECIPIENT)}
            End If
            '
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Each recipient gets text format, English localization, and the delivery, exception and
    ''' shipment events.
    ''' </summary>
    Private Function create_EMailNotificationRecipient(ByVal obj As CommonShip._baseContact, ByVal type As ShipService_v12.EMailNotificationRecipientType) As ShipService_v12.EMailNotificationRecipient
        Dim returnvalue As New ShipService_v12.EMailNotificationRecipient()
        With returnvalue
            .EMailAddress = obj.Email
            .EMailNotificationRecipientType = type
            .Format = ShipService_v12.EMailNotificationFormatType.TEXT
            .NotificationEventsRequested = {ShipService_v12.EMailNotificationEventType.ON_DELIVERY,
                                            ShipService_v12.EMailNotificationEventType.ON_EXCEPTION,
                                            ShipService_v12.EMailNotificationEventType.ON_SHIPMENT}
            .Localization = New ShipService_v12.Localization
            .Localization.LanguageCode = "EN"
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Like the rate version: the date comes from the carrier service's delivery date and the phone
    ''' from the recipient.
    ''' </summary>
    Private Function create_HomeDeliveryPremiumDetail(ByVal obj As CommonShip._baseShipment, ByVal type As ShipService_v12.HomeDeliveryPremiumType) As ShipService_v12.HomeDeliveryPremiumDetail
        Dim returnvalue As New ShipService_v12.HomeDeliveryPremiumDetail()
        With returnvalue
            .Date = obj.CarrierService.DeliveryDate
            .DateSpecified = True
            .PhoneNumber = obj.ShipToContact.Tel
            .HomeDeliveryPremiumType = type
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' A LabelImageType containing Thermal selects EPL2 on 4x6 stock printed bottom edge first; any
    ''' other value selects PDF. The same setting decides the extension the reply handler uses when
    ''' saving labels.
    ''' </summary>
    Private Function create_LabelSpecification() As ShipService_v12.LabelSpecification
        Dim returnvalue As New ShipService_v12.LabelSpecification()
        With returnvalue
            .LabelFormatType = ShipService_v12.LabelFormatType.COMMON2D
            .ImageTypeSpecified = True
            If Contains(FedEx_Data2XML.LabelImageType, "Thermal", False) Then
                .ImageType = ShipService_v12.ShippingDocumentImageType.EPL2
                .LabelStockType = ShipService_v12.LabelStockType.STOCK_4X6
                .LabelStockTypeSpecified = True
                .LabelPrintingOrientation = ShipService_v12.LabelPrintingOrientationType.BOTTOM_EDGE_OF_TEXT_FIRST
                .LabelPrintingOrientationSpecified = True
            Else
                .ImageType = ShipService_v12.ShippingDocumentImageType.PDF
            End If
            .CustomerSpecifiedDetail = create_CustomerSpecifiedLabelDetail()
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Asks for the shipper account number to be masked on the label.
    ''' </summary>
    Private Function create_CustomerSpecifiedLabelDetail() As ShipService_v12.CustomerSpecifiedLabelDetail
        Dim returnvalue As New ShipService_v12.CustomerSpecifiedLabelDetail()
        With returnvalue
            .MaskedData = {ShipService_v12.LabelMaskableDataType.SHIPPER_ACCOUNT_NUMBER}
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Builds the hold location from one contact: its contact block, its address with the
    ''' Residential flag, and its phone number.
    ''' </summary>
    Private Function create_HoldAtLocationDetail(ByVal obj As CommonShip._baseContact) As ShipService_v12.HoldAtLocationDetail
        Dim addr As New ShipService_v12.Address()
        Dim cont As New ShipService_v12.Contact()
        Dim returnvalue As New ShipService_v12.HoldAtLocationDetail()
        With returnvalue
            .LocationContactAndAddress = New ShipService_v12.ContactAndAddress
            If create_Contact(obj, cont) Then
                .LocationContactAndAddress.Contact = cont
            End If
            If create_Address(obj, addr) Then
                .LocationContactAndAddress.Address = addr
            End If
            .PhoneNumber = obj.Tel
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Used from the second package on, with the tracking number that the first package's reply
    ''' stored.
    ''' </summary>
    Private Function create_MasterTrackingID(ByVal masterTrackingNo As String) As ShipService_v12.TrackingId
        Dim returnvalue As New ShipService_v12.TrackingId()
        With returnvalue
            .TrackingIdType = ShipService_v12.TrackingIdType.FEDEX
            .TrackingIdTypeSpecified = True
            .TrackingNumber = masterTrackingNo
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Ship-side line item for package siquenceno, a 1-based position: insured value, weight,
    ''' dimensions, the package id as customer reference and package special services.
    ''' </summary>
    Private Function create_RequestedPackageLineItem(ByVal shipment As CommonShip._baseShipment, ByVal siquenceno As Integer) As ShipService_v12.RequestedPackageLineItem
        Dim returnvalue As New ShipService_v12.RequestedPackageLineItem()
        Dim package As CommonShip._baseShipmentPackage = shipment.Packages(siquenceno)
        With returnvalue
            .InsuredValue = create_Money(package.DeclaredValue, package.Currency_Type)
            .SequenceNumber = siquenceno.ToString
            .Weight = create_Weight(package.Weight_LBs, package.Weight_Units)
            .Dimensions = create_Dimensions(package)
            .CustomerReferences = {create_CustomerReference(package)}
            .SpecialServicesRequested = create_PackageSpecialServices(package, shipment.ShipperContact)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' At package level, COD uses the package's own COD object with codContact, the shipment's
    ''' ShipperContact, as recipient; SIGNATURE_OPTION and DRY_ICE add their detail blocks as on the
    ''' rate side.
    ''' </summary>
    Private Function create_PackageSpecialServices(ByVal obj As CommonShip._baseShipmentPackage, ByVal codContact As CommonShip._baseContact) As ShipService_v12.PackageSpecialServicesRequested
        Dim returnvalue As New ShipService_v12.PackageSpecialServicesRequested()
        With returnvalue
            Dim fedexPSD(obj.ServiceSurcharges.Count - 1) As ShipService_v12.PackageSpecialServiceType
            Dim thisPackageSD As CommonShip._baseServiceSurcharge
            For i As Integer = 1 To obj.ServiceSurcharges.Count
                thisPackageSD = obj.ServiceSurcharges.Item(i)
                If Not IsNothing(thisPackageSD) AndAlso
                    thisPackageSD.IsToShow AndAlso
                    GetPackageSpecialServiceType(thisPackageSD.Name, fedexPSD(i - 1)) Then
                    Select Case fedexPSD(i - 1)
                        Case ShipService_v12.PackageSpecialServiceType.SIGNATURE_OPTION
                            .SignatureOptionDetail = create_SignatureOptionDetail(thisPackageSD)
                        Case ShipService_v12.PackageSpecialServiceType.DRY_ICE
                            .DryIceWeight = create_Weight(obj.DryIce.Weight, obj.DryIce.WeightUnits)
                        Case ShipService_v12.PackageSpecialServiceType.NON_STANDARD_CONTAINER
                        Case ShipService_v12.PackageSpecialServiceType.COD
                            .CodDetail = create_CodDetail(obj.COD, codContact)
                    End Select
                End If
            Next
            .SpecialServiceTypes = fedexPSD
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Units come from the first package and Weight_LBs of every package is added, e.g. 1, 2 and 3
    ''' give 6; with no packages an empty Weight is returned.
    ''' </summary>
    Private Function create_TotalWeight(ByVal shipment As CommonShip._baseShipment) As ShipService_v12.Weight
        Dim returnvalue As New ShipService_v12.Weight()
        If shipment.Packages.Count > 0 Then
            With returnvalue
                'when PackageCount = 1 ....
                If "KG" = shipment.Packages(1).Weight_Units.ToUpper Then
                    .Units = ShipService_v12.WeightUnits.KG
                Else
                    .Units = ShipService_v12.WeightUnits.LB
                End If
                Dim package As CommonShip._baseShipmentPackage
                For i As Integer = 1 To shipment.Packages.Count
                    package = shipment.Packages(i)
                    .Value += package.Weight_LBs
                Next
            End With
        End If
        Return returnvalue
    End Function
    ''' <summary>
    ''' Units are KG only for the text KG in any case, LB otherwise; units must not be Nothing.
    ''' </summary>
    Private Function create_Weight(ByVal weight As Double, ByVal units As String) As ShipService_v12.Weight
        Dim returnvalue As New ShipService_v12.Weight()

        With returnvalue
            If "KG" = units.ToUpper Then
                .Units = ShipService_v12.WeightUnits.KG
            Else
                .Units = ShipService_v12.WeightUnits.LB
            End If
            .Value = weight
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Units are CM only for the text CM in any case, IN otherwise; each dimension is sent as text.
    ''' </summary>
    Private Function create_Dimensions(ByVal obj As CommonShip._baseShipmentPackage) As ShipService_v12.Dimensions
        Dim returnvalue As New ShipService_v12.Dimensions()
        With returnvalue
            .Length = obj.Dim_Length.ToString
            .Width = obj.Dim_Width.ToString
            .Height = obj.Dim_Height.ToString

            If "CM" = obj.Dim_Units.ToUpper Then
                .Units = ShipService_v12.LinearUnits.CM
            Else
                .Units = ShipService_v12.LinearUnits.IN
            End If
        End With
        Return returnvalue
    End Function
    Private Function create_CustomerReference(ByVal obj As CommonShip._baseShipmentPackage) As ShipService_v12.CustomerReference
        Dim returnvalue As New ShipService_v12.CustomerReference()
        With returnvalue
            .CustomerReferenceType = ShipService_v12.CustomerReferenceType.CUSTOMER_REFERENCE
            .Value = obj.PackageID
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' The signature option type is chosen by GetSignatureOptionType from the surcharge's
    ''' description.
    ''' </summary>
    Private Function create_SignatureOptionDetail(ByVal obj As CommonShip._baseServiceSurcharge) As ShipService_v12.SignatureOptionDetail
        Dim returnvalue As New ShipService_v12.SignatureOptionDetail()
        With returnvalue
            .OptionType = GetSignatureOptionType(obj.Description)
        End With
        Return returnvalue
    End Function
#End Region

#End Region

End Module
