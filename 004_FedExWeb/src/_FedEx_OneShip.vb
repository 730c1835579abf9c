Imports CommonCode._Debug
Imports CommonCode._Files
Imports CommonCode._Controls
Imports CommonCode._MsgBox
Imports System.Web.Services.Protocols

Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' FedEx One Rate shipping: the ship request of _FedExWeb with the FEDEX_ONE_RATE special service,
''' on the ShipOne_v14 proxy. One Rate is a US domestic service in FedEx packaging, so no customs
''' detail is built.
''' </summary>
Public Module _FedEx_OneShip

    ''' <summary>
    ''' One processShipment a package, as _FedExWeb.Process_ShipAPackage: packages after the first
    ''' join package 1's tracking number, and the result is the last package's.
    ''' </summary>
    Public Function Process_ShipAPackage(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        ' Stays False unless a processShipment call completes; each package's call overwrites it.
        Dim returnvalue As Boolean = False
        Try
            Dim webservice As New ShipOne_v14.ShipService
            webservice.Url = FedEx_Data2XML.Connect2ServerURL

            ' One request object serves every package, with its line item, transaction id and,
            ' from the second package on, the master tracking id changing between calls.
            Dim webrequest As New ShipOne_v14.ProcessShipmentRequest()
            webrequest.WebAuthenticationDetail = New ShipOne_v14.WebAuthenticationDetail()
            webrequest.WebAuthenticationDetail.ParentCredential = New ShipOne_v14.WebAuthenticationCredential()
            webrequest.WebAuthenticationDetail.UserCredential = New ShipOne_v14.WebAuthenticationCredential()
            ' AndAlso stops at the first builder that fails; in that case nothing is sent and the
            ' result is False.
            If create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, webrequest.WebAuthenticationDetail.ParentCredential) AndAlso
                create_WebAuthenticationCredential(FedEx_Data2XML.Web_UserCredential_Key, FedEx_Data2XML.Web_UserCredential_Pass, webrequest.WebAuthenticationDetail.UserCredential) Then
                webrequest.ClientDetail = New ShipOne_v14.ClientDetail()
                webrequest.Version = New ShipOne_v14.VersionId()
                ' The service id and version numbers go into the VersionId as given.
                If create_ClientDetail(webrequest.ClientDetail) AndAlso create_Version("ship", 17, 0, 0, webrequest.Version) Then
                    webrequest.RequestedShipment = create_RequestObject(obj)
                    With webrequest.RequestedShipment
                        ' PackageCount and TotalWeight cover the whole shipment and are sent
                        ' unchanged with every package's call.
                        .PackageCount = obj.Packages.Count.ToString
                        .TotalWeight = create_TotalWeight(obj)
                        ' Order matters: call 1 creates the shipment, and
                        ' read_CompletedShipmentDetail stores package 1's tracking number in
                        ' vb_response, which every later call sends as the master tracking id.
                        For i As Integer = 1 To obj.Packages.Count
                            ' Once set at i = 2, the master id stays on the request for all later
                            ' passes.
                            If 1 < i Then .MasterTrackingId = create_MasterTrackingID(vb_response.Packages(1).TrackingNo)
                            .RequestedPackageLineItems = {create_RequestedPackageLineItem(obj, i)}
                            Dim package As CommonShip._baseShipmentPackage = obj.Packages(i)
                            webrequest.TransactionDetail = New ShipOne_v14.TransactionDetail()
                            webrequest.TransactionDetail.CustomerTransactionId = package.PackageID
                            '
                            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                                Dim xmlDoc As New Xml.XmlDocument()
                                xmlDoc.LoadXml(serializeShipRequest2string(webrequest))
                                ' Each package's file is named by its PackageID, so every request
                                ' is kept rather than overwritten.
                                xmlDoc.Save(Path_SaveDocXML & "\" & package.PackageID & "_RequestShipmentOneRate.xml")
                            End If
                            ' i tells the reply reader which vb_response package to fill.
                            returnvalue = process_ShipAPackage_Response(webrequest, webservice, i, vb_response)
                        Next
                    End With
                End If
            End If
        Catch eX As SoapException
            ' Falls back to eX.Message when the fault has no Detail text.
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create a 'One Rate Ship A Package' request...", "")
        End Try
        Return returnvalue
    End Function
    Private Function process_ShipAPackage_Response(ByVal webrequest As ShipOne_v14.ProcessShipmentRequest, ByVal webservice As ShipOne_v14.ShipService, ByVal pack_sequence As Integer, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            ' A synchronous call; a SOAP fault comes back as a SoapException.
            Dim webreply As ShipOne_v14.ProcessShipmentReply = webservice.processShipment(webrequest)
            '
            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                Dim xmlDoc As New Xml.XmlDocument()
                xmlDoc.LoadXml(serializeShipResponse2string(webreply))
                ' The name comes from vb_response.Packages(pack_sequence), so vb_response's
                ' packages must line up one to one with obj's.
                xmlDoc.Save(Path_SaveDocXML & "\" & vb_response.Packages(pack_sequence).PackageID & "_ReplyShipmentOneRate.xml")
            End If
            ' The result depends on the notifications alone: the completed detail below is still
            ' read when they report an ERROR.
            returnvalue = read_Notifications(webreply.Notifications, vb_response.ShipmentAlerts)
            If webreply.CompletedShipmentDetail IsNot Nothing Then
                ' pack_sequence is the first vb_response package the details fill.
                read_CompletedShipmentDetail(webreply.CompletedShipmentDetail, pack_sequence, vb_response)
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
            Print_(If(eX.Detail?.LastChild?.InnerText, eX.Message))
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response for One Rate Ship-A-Package request...", "")
        End Try
        Return returnvalue
    End Function

#Region "Reading Replies (ship and open ship)"
    ''' <summary>
    ''' Late-bound, for the Notification arrays of the ship and open-ship proxies: each message not
    ''' coded "0000" goes to alerts. False when any notification is an ERROR or a FAILURE.
    ''' </summary>
    Public Function read_Notifications(ByVal notifications As Object, ByVal alerts As Collection) As Boolean
        ' Starts True, so a Nothing or empty array gives True and adds no alerts.
        Dim returnvalue As Boolean = True
        If notifications IsNot Nothing Then
            For Each notification As Object In notifications
                ' Messages are added whatever their severity, as long as the code is not "0000".
                If "0000" <> notification.Code Then alerts.Add(notification.Message)
                ' Severity is compared by its enum name, so this works for any proxy whose enum
                ' uses these names.
                If "ERROR" = notification.Severity.ToString OrElse "FAILURE" = notification.Severity.ToString Then returnvalue = False
            Next
        End If
        Return returnvalue
    End Function
    ''' <summary>
    ''' Late-bound, for the CompletedShipmentDetail of the ship and open-ship proxies, as
    ''' _FedExWeb reads its reply: the delivery date (or transit time), then per completed package
    ''' its tracking number and its label, written to "PackageID_label.ext" and read back as text,
    ''' into vb_response.Packages from first_package on.
    ''' </summary>
    Public Sub read_CompletedShipmentDetail(ByVal shipment_detail As Object, ByVal first_package As Integer, ByRef vb_response As Object)
        ' A missing OperationalDetail leaves DeliveryDate and DeliveryDay as they were.
        If shipment_detail.OperationalDetail IsNot Nothing Then
            With shipment_detail.OperationalDetail
                ' A date is used only when it is after today; a default or past date falls back to
                ' the transit-time name, for example "TWO_DAYS", and if neither applies both
                ' fields stay unchanged.
                If .DeliveryDate > Date.Now.Date Then
                    vb_response.DeliveryDate = .DeliveryDate
                    vb_response.DeliveryDay = .DeliveryDay.ToString
                ElseIf .TransitTimeSpecified Then
                    vb_response.DeliveryDay = .TransitTime.ToString
                End If
            End With
        End If
        If shipment_detail.CompletedPackageDetails IsNot Nothing Then
            ' The bound is the smaller of the detail count and the packages left from
            ' first_package on: with first_package 3, four packages and two details, Min(2, 2) =
            ' 2, so packages 3 and 4 are filled.
            For i As Integer = 0 To Math.Min(shipment_detail.CompletedPackageDetails.Length, vb_response.Packages.Count - first_package + 1) - 1
                Dim package_detail As Object = shipment_detail.CompletedPackageDetails(i)
                Dim package As Object = vb_response.Packages(first_package + i)
                ' Only the first tracking id of each package is kept.
                package.TrackingNo = package_detail.TrackingIds(0).TrackingNumber
                If package_detail.Label IsNot Nothing Then
                    ' The extension comes from LabelImageType through GetLabel_FileExtension, so
                    ' it must match the image type the label was asked for.
                    Dim labelFilePath As String = Path_SaveDocXML & "\" & package.PackageID & "_label." & GetLabel_FileExtension(LabelImageType)
                    Dim strFilePath As String = String.Empty
                    ' Only the first image part is written; LabelImage is set only when both the
                    ' write and the read back succeed.
                    If WriteFile_ToEnd(package_detail.Label.Parts(0).Image, labelFilePath) AndAlso
                        ReadFile_ToEnd(labelFilePath, False, strFilePath) Then
                        package.LabelImage = strFilePath
                    End If
                End If
            Next
        End If
    End Sub
#End Region

#Region "Creating Function"
    ''' <summary>
    ''' As _FedExWeb's ship request, with FEDEX_ONE_RATE among the special services.
    ''' </summary>
    Private Function create_RequestObject(ByVal obj As CommonShip._baseShipment) As ShipOne_v14.RequestedShipment
        ' The parts shared by all package calls; the line items, master id and transaction detail
        ' are set per call by Process_ShipAPackage.
        Dim returnvalue As New ShipOne_v14.RequestedShipment()
        With returnvalue
            .ShipTimestamp = obj.CarrierService.ShipDate
            .DropoffType = ShipOne_v14.DropoffType.REGULAR_PICKUP
            ' The ship/v17 enums of both proxies list the same members in the same order.
            .ServiceType = FedEx_Data2XML.GetServiceType(obj.CarrierService.ServiceABBR)
            ' Package 1's packaging applies to the whole shipment.
            Dim package As CommonShip._baseShipmentPackage = obj.Packages(1)
            .PackagingType = FedEx_Data2XML.GetPackagingType(package.PackagingType)
            .Shipper = create_ContactParty(obj.ShipFromContact, FedEx_Data2XML.CSP_AccountNumber)
            .Recipient = create_ContactParty(obj.ShipToContact, String.Empty)
            ' The payer comes from FedEx_Data2XML.PaymentType.
            .ShippingChargesPayment = create_Payment(FedEx_Data2XML.PaymentType, obj)
            .SpecialServicesRequested = create_ShipmentSpecialServices(obj)
            .LabelSpecification = create_LabelSpecification()
            ' An exact, case-sensitive match; any other value gets LIST rates.
            If "PREFERRED" = obj.RateRequestType Then
                .RateRequestTypes = {ShipOne_v14.RateRequestType.PREFERRED}
            Else
                .RateRequestTypes = {ShipOne_v14.RateRequestType.LIST}
            End If
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' An empty accountNo leaves AccountNumber unset; create_Address and create_Contact fill the
    ''' new Address and Contact in place.
    ''' </summary>
    Private Function create_ContactParty(ByVal obj As CommonShip._baseContact, ByVal accountNo As String) As ShipOne_v14.Party
        Dim returnvalue As New ShipOne_v14.Party()
        With returnvalue
            If accountNo <> String.Empty Then .AccountNumber = accountNo
            .Address = New ShipOne_v14.Address()
            .Contact = New ShipOne_v14.Contact()
            create_Address(obj, .Address)
            create_Contact(obj, .Contact)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' GetPaymentType returns the payment type and fills contact ByRef; when a contact comes back,
    ''' the payor is built with the client account, and when it is Nothing, Payor stays unset.
    ''' </summary>
    Private Function create_Payment(ByVal type As String, ByVal obj As CommonShip._baseShipment) As ShipOne_v14.Payment
        Dim returnvalue As New ShipOne_v14.Payment()
        With returnvalue
            Dim contact As CommonShip._baseContact = Nothing
            .PaymentType = GetPaymentType(type, obj, contact)
            If contact IsNot Nothing Then
                .Payor = New ShipOne_v14.Payor()
                .Payor.ResponsibleParty = create_ContactParty(contact, FedEx_Data2XML.Client_AccountNumber)
            End If
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' FEDEX_ONE_RATE first, then each shown surcharge GetShipmentSpecialServiceType knows; the
    ''' e-mail and hold-at-location ones carry their details.
    ''' </summary>
    Private Function create_ShipmentSpecialServices(ByVal obj As CommonShip._baseShipment) As ShipOne_v14.ShipmentSpecialServicesRequested
        ' FEDEX_ONE_RATE is always first in the list, even when there are no surcharges.
        Dim returnvalue As New ShipOne_v14.ShipmentSpecialServicesRequested()
        Dim types As New List(Of ShipOne_v14.ShipmentSpecialServiceType) From {ShipOne_v14.ShipmentSpecialServiceType.FEDEX_ONE_RATE}
        ' ServiceSurcharges is read as a 1-based collection.
        For i As Integer = 1 To obj.CarrierService.ServiceSurcharges.Count
            Dim surcharge As CommonShip._baseServiceSurcharge = obj.CarrierService.ServiceSurcharges.Item(i)
            ' GetShipmentSpecialServiceType fills a ShipService_v12 value; adding it to a
            ' ShipOne_v14 list converts it by its underlying number, so both enums must number
            ' their members alike.
            Dim type As ShipService_v12.ShipmentSpecialServiceType
            ' Surcharges that are Nothing, not shown, or that GetShipmentSpecialServiceType does
            ' not map are skipped.
            If surcharge IsNot Nothing AndAlso surcharge.IsToShow AndAlso GetShipmentSpecialServiceType(surcharge.Name, type) Then
                ' A type is added once for each surcharge that maps to it.
                types.Add(type)
                ' Only e-mail and hold-at-location carry details; other types are just listed.
                Select Case type
                    Case ShipService_v12.ShipmentSpecialServiceType.EMAIL_NOTIFICATION
                        returnvalue.EMailNotificationDetail = create_EMailNotificationDetail(obj)
                    Case ShipService_v12.ShipmentSpecialServiceType.HOLD_AT_LOCATION
                        returnvalue.HoldAtLocationDetail = New ShipOne_v14.HoldAtLocationDetail()
                        ' The hold location's phone, contact and address all come from
                        ' obj.HoldAtLocation.
                        returnvalue.HoldAtLocationDetail.PhoneNumber = obj.HoldAtLocation.Tel
                        returnvalue.HoldAtLocationDetail.LocationContactAndAddress = New ShipOne_v14.ContactAndAddress()
                        returnvalue.HoldAtLocationDetail.LocationContactAndAddress.Contact = New ShipOne_v14.Contact()
                        returnvalue.HoldAtLocationDetail.LocationContactAndAddress.Address = New ShipOne_v14.Address()
                        create_Contact(obj.HoldAtLocation, returnvalue.HoldAtLocationDetail.LocationContactAndAddress.Contact)
                        create_Address(obj.HoldAtLocation, returnvalue.HoldAtLocationDetail.LocationContactAndAddress.Address)
                End Select
            End If
        Next
        returnvalue.SpecialServiceTypes = types.ToArray
        Return returnvalue
    End Function
    Private Function create_EMailNotificationDetail(ByVal obj As CommonShip._baseShipment) As ShipOne_v14.EMailNotificationDetail
        Dim returnvalue As New ShipOne_v14.EMailNotificationDetail()
        Dim recipients As New List(Of ShipOne_v14.EMailNotificationRecipient)
        ' Left keeps at most 120 characters, and a shorter comment passes whole.
        returnvalue.PersonalMessage = Left(obj.Comments, 120)
        ' The shipper is handled before the recipient, and a contact with an empty Email is
        ' skipped.
        For Each contact In {obj.ShipFromContact, obj.ShipToContact}
            If 0 <> contact.Email.Length Then
                Dim recipient As New ShipOne_v14.EMailNotificationRecipient()
                recipient.EMailAddress = contact.Email
                ' Identity, not equality, picks the type, so when both are the same object it is
                ' tagged SHIPPER.
                recipient.EMailNotificationRecipientType = If(contact Is obj.ShipFromContact, ShipOne_v14.EMailNotificationRecipientType.SHIPPER, ShipOne_v14.EMailNotificationRecipientType.RECIPIENT)
                recipient.Format = ShipOne_v14.EMailNotificationFormatType.TEXT
                recipient.NotificationEventsRequested = {ShipOne_v14.EMailNotificationEventType.ON_DELIVERY,
                                                         ShipOne_v14.EMailNotificationEventType.ON_EXCEPTION,
                                                         ShipOne_v14.EMailNotificationEventType.ON_SHIPMENT}
                recipient.Localization = New ShipOne_v14.Localization()
                recipient.Localization.LanguageCode = "EN"
                recipients.Add(recipient)
            End If
        Next
        ' When neither contact has an e-mail address, the array is empty.
        returnvalue.Recipients = recipients.ToArray
        Return returnvalue
    End Function
    ''' <summary>
    ''' "Thermal" gives EPL2 on 4x6 stock, anything else PDF, as _FedExWeb's label.
    ''' </summary>
    Private Function create_LabelSpecification() As ShipOne_v14.LabelSpecification
        Dim returnvalue As New ShipOne_v14.LabelSpecification()
        With returnvalue
            .LabelFormatType = ShipOne_v14.LabelFormatType.COMMON2D
            .ImageTypeSpecified = True
            ' A LabelImageType that contains "Thermal" selects EPL2 on 4x6 stock.
            If Contains(FedEx_Data2XML.LabelImageType, "Thermal", False) Then
                .ImageType = ShipOne_v14.ShippingDocumentImageType.EPL2
                .LabelStockType = ShipOne_v14.LabelStockType.STOCK_4X6
                .LabelStockTypeSpecified = True
            Else
                ' PDF sends no stock type, because LabelStockTypeSpecified stays False.
                .ImageType = ShipOne_v14.ShippingDocumentImageType.PDF
            End If
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Wraps package 1's tracking number as a FEDEX-type id for the second and later packages.
    ''' </summary>
    Private Function create_MasterTrackingID(ByVal masterTrackingNo As String) As ShipOne_v14.TrackingId
        Dim returnvalue As New ShipOne_v14.TrackingId()
        With returnvalue
            .TrackingIdType = ShipOne_v14.TrackingIdType.FEDEX
            .TrackingIdTypeSpecified = True
            .TrackingNumber = masterTrackingNo
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' siquenceno is a 1-based index into shipment.Packages and is also sent as the item's
    ''' SequenceNumber.
    ''' </summary>
    Private Function create_RequestedPackageLineItem(ByVal shipment As CommonShip._baseShipment, ByVal siquenceno As Integer) As ShipOne_v14.RequestedPackageLineItem
        Dim returnvalue As New ShipOne_v14.RequestedPackageLineItem()
        Dim package As CommonShip._baseShipmentPackage = shipment.Packages(siquenceno)
        With returnvalue
            .SequenceNumber = siquenceno.ToString
            .InsuredValue = New ShipOne_v14.Money()
            ' The insured value takes the package's declared value and currency as given.
            .InsuredValue.Amount = package.DeclaredValue
            .InsuredValue.Currency = package.Currency_Type
            .Weight = create_Weight(package.Weight_LBs, package.Weight_Units)
            .Dimensions = New ShipOne_v14.Dimensions()
            .Dimensions.Length = package.Dim_Length.ToString
            .Dimensions.Width = package.Dim_Width.ToString
            .Dimensions.Height = package.Dim_Height.ToString
            ' Only "CM", in any case, gives centimetres, and anything else gives IN.
            .Dimensions.Units = If("CM" = package.Dim_Units.ToUpper, ShipOne_v14.LinearUnits.CM, ShipOne_v14.LinearUnits.IN)
            ' The PackageID goes out as the single customer reference, the same value used for the
            ' transaction id and the file names.
            .CustomerReferences = {New ShipOne_v14.CustomerReference()}
            .CustomerReferences(0).CustomerReferenceType = ShipOne_v14.CustomerReferenceType.CUSTOMER_REFERENCE
            .CustomerReferences(0).Value = package.PackageID
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' The unit comes from package 1, and every package's weight is added, as in _FedExWeb.
    ''' </summary>
    Private Function create_TotalWeight(ByVal shipment As CommonShip._baseShipment) As ShipOne_v14.Weight
        ' For packages of 2 and 3.5 with package 1's unit "lb", the total is 5.5 LB.
        Dim total As Double = 0
        For Each package As CommonShip._baseShipmentPackage In shipment.Packages
            total += package.Weight_LBs
        Next
        Return create_Weight(total, shipment.Packages(1).Weight_Units)
    End Function
    Private Function create_Weight(ByVal weight As Double, ByVal units As String) As ShipOne_v14.Weight
        Dim returnvalue As New ShipOne_v14.Weight()
        ' Only "KG", in any case, gives kilograms, and anything else gives LB; the weight is
        ' passed without conversion.
        returnvalue.Units = If("KG" = units.ToUpper, ShipOne_v14.WeightUnits.KG, ShipOne_v14.WeightUnits.LB)
        returnvalue.Value = weight
        Return returnvalue
    End Function
#End Region

    Private Function serializeShipRequest2string(ByVal obj As ShipOne_v14.ProcessShipmentRequest) As String
        Dim returnvalue As String
        ' A new serializer and StringWriter are made on each call; the string is taken before the
        ' writer is closed.
        Dim req_xml As XmlSerializer = New XmlSerializer(GetType(ShipOne_v14.ProcessShipmentRequest))
        Dim writer As StringWriter = New StringWriter()
        req_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()
        Return returnvalue
    End Function
    Private Function serializeShipResponse2string(ByVal obj As ShipOne_v14.ProcessShipmentReply) As String
        Dim returnvalue As String
        ' Same as the request serializer, for the ProcessShipmentReply type.
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(ShipOne_v14.ProcessShipmentReply))
        Dim writer As StringWriter = New StringWriter()
        resp_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()
        Return returnvalue
    End Function

End Module
