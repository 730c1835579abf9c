Imports CommonCode._Debug
Imports CommonCode._Files
Imports CommonCode._Controls
Imports CommonCode._MsgBox
Imports CommonShip._Enums
Imports System.Web.Services.Protocols

Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' FedEx One Rate time-in-transit: _FedExWeb's rate request with the FEDEX_ONE_RATE special
''' service and FedEx packaging, on the RateOne_v15 proxy. Only commit details are read.
''' </summary>
Public Module _FedEx_OneRate

    ''' <summary>TransitTimeType names by number of days, from one day.</summary>
    Private ReadOnly transitDays() As String = {"ONE_DAY", "TWO_DAYS", "THREE_DAYS", "FOUR_DAYS", "FIVE_DAYS", "SIX_DAYS", "SEVEN_DAYS"}

    ''' <summary>
    ''' One getRates call a package, as _FedExWeb.Process_Rate_TimeInTransit; each commit detail marks
    ''' the matching entry of vb_response.AvailableServices. The value returned is the last call's.
    ''' </summary>
    Public Function Process_Rate_TimeInTransit(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        ' Stays False unless a getRates call completes; each package's call overwrites it.
        Dim returnvalue As Boolean = False
        Try
            Dim webservice As New RateOne_v15.RateService
            webservice.Url = FedEx_Data2XML.Connect2ServerURL

            ' One request object serves every package: only the line items and the
            ' TransactionDetail change between calls, and everything else is built once.
            Dim webrequest As New RateOne_v15.RateRequest()
            webrequest.WebAuthenticationDetail = New RateOne_v15.WebAuthenticationDetail()
            webrequest.WebAuthenticationDetail.ParentCredential = New RateOne_v15.WebAuthenticationCredential()
            webrequest.WebAuthenticationDetail.UserCredential = New RateOne_v15.WebAuthenticationCredential()
            ' AndAlso stops at the first builder that returns False; in that case nothing is sent
            ' and the function returns False.
            If create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, webrequest.WebAuthenticationDetail.ParentCredential) AndAlso
                create_WebAuthenticationCredential(FedEx_Data2XML.Web_UserCredential_Key, FedEx_Data2XML.Web_UserCredential_Pass, webrequest.WebAuthenticationDetail.UserCredential) Then
                webrequest.ClientDetail = New RateOne_v15.ClientDetail()
                webrequest.Version = New RateOne_v15.VersionId()
                ' The service id and version numbers go into the VersionId as given; if either
                ' builder fails, no request is sent.
                If create_ClientDetail(webrequest.ClientDetail) AndAlso create_Version("crs", 18, 0, 0, webrequest.Version) Then
                    ' The serializer omits a value field whose matching Specified flag is False,
                    ' so without the flag the reply would carry no commit details, and commit
                    ' details are all that process_Rate_Response reads.
                    webrequest.ReturnTransitAndCommit = True
                    webrequest.ReturnTransitAndCommitSpecified = True
                    webrequest.RequestedShipment = create_RateRequestObject(obj)
                    With webrequest.RequestedShipment
                        ' PackageCount is the whole shipment's count, while each call carries a
                        ' single line item.
                        .PackageCount = obj.Packages.Count.ToString
                        For i As Integer = 1 To obj.Packages.Count
                            ' Each pass replaces the array with the one item for package i: with 3
                            ' packages there are three calls, each with PackageCount "3" and one
                            ' item numbered 1, 2 or 3.
                            .RequestedPackageLineItems = {create_RequestedPackageLineItem(obj, i)}
                            Dim package As CommonShip._baseShipmentPackage = obj.Packages(1)
                            webrequest.TransactionDetail = New RateOne_v15.TransactionDetail()
                            webrequest.TransactionDetail.CustomerTransactionId = package.PackageID
                            '
                            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                                Dim xmlDoc As New Xml.XmlDocument()
                                ' The serialized string is parsed and then saved, so the file is
                                ' written only if the string is well-formed XML.
                                xmlDoc.LoadXml(serializeRateRequest2string(webrequest))
                                xmlDoc.Save(Path_SaveDocXML & "\RateOneRate_Request.xml")
                            End If
                            ' vb_response carries over between calls, so alerts and marked
                            ' services from every package add up in it.
                            returnvalue = process_Rate_Response(webrequest, webservice, vb_response)
                        Next
                    End With
                End If
            End If
        Catch eX As SoapException
            ' The null-conditional chain falls back to eX.Message when the fault has no Detail or
            ' the Detail has no child.
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ' Any other failure while the request is built or sent lands here, and returnvalue
            ' keeps the value set by the last completed call.
            ErrorMessage(ex, "Failed to create a 'One Rate & TimeInTransit' request...", "")
        End Try
        Return returnvalue
    End Function
    ''' <summary>
    ''' Notifications other than SUCCESS go to TimeInTransitAlerts as "SEVERITY: message". Each
    ''' commit detail marks the first available service whose code maps to its service type: with
    ''' a transit time only ArrivalTransitTime, else ArrivalDate and ArrivalDayOfWeek.
    ''' </summary>
    Private Function process_Rate_Response(ByVal webrequest As RateOne_v15.RateRequest, ByVal webservice As RateOne_v15.RateService, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim resp_rates As RateOne_v15.RateReply = webservice.getRates(webrequest)
            If IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False Then
                Dim xmlDoc As New Xml.XmlDocument()
                xmlDoc.LoadXml(serializeRateResponse2string(resp_rates))
                xmlDoc.Save(Path_SaveDocXML & "\RateOneRate_Reply.xml")
            End If
            ' Set before the reply is read, so an exception while notifications or services are
            ' being read still returns True.
            returnvalue = True
            If resp_rates.Notifications IsNot Nothing Then
                For Each notification As RateOne_v15.Notification In resp_rates.Notifications
                    ' Every severity other than SUCCESS is recorded, for example "WARNING: text".
                    If RateOne_v15.NotificationSeverityType.SUCCESS <> notification.Severity Then
                        vb_response.TimeInTransitAlerts.Add(String.Format("{0}: {1}", notification.Severity, notification.Message))
                    End If
                Next
            End If
            If resp_rates.RateReplyDetails IsNot Nothing Then
                For Each ratedetail As RateOne_v15.RateReplyDetail In resp_rates.RateReplyDetails
                    If ratedetail.CommitDetails IsNot Nothing Then
                        For Each commitdetail As RateOne_v15.CommitDetail In ratedetail.CommitDetails
                            ' AvailableServices is read from 1 to Count and reached late-bound, so
                            ' it must expose ServiceCode and the Arrival and availability members
                            ' set below.
                            For k As Integer = 1 To vb_response.AvailableServices.Count
                                Dim my_available_service As Object = vb_response.AvailableServices(k)
                                ' A code outside getServiceType maps to FEDEX_GROUND, so it can
                                ' only match a ground commit detail.
                                If getServiceType(my_available_service.ServiceCode) = commitdetail.ServiceType Then
                                    ' True when the reply gives a transit-time name instead of a
                                    ' date, so the caller knows which fields are filled.
                                    my_available_service.IsOnlyArrivalTransitTime = commitdetail.TransitTimeSpecified
                                    If commitdetail.TransitTimeSpecified Then
                                        ' The position in transitDays plus one gives the day
                                        ' count: THREE_DAYS sits at index 2, so days is 3 and the
                                        ' text is "3 days", while ONE_DAY gives "1 day"; a name
                                        ' not in the table gives IndexOf -1, so days is 0 and the
                                        ' text is "0 days".
                                        Dim days As Integer = Array.IndexOf(transitDays, commitdetail.TransitTime.ToString) + 1
                                        my_available_service.ArrivalTransitTime = If(1 = days, "1 day", String.Format("{0} days", days))
                                    Else
                                        ' The Specified checks keep the deserializer's default
                                        ' values out of the service.
                                        If commitdetail.CommitTimestampSpecified Then my_available_service.ArrivalDate = commitdetail.CommitTimestamp
                                        If commitdetail.DayOfWeekSpecified Then my_available_service.ArrivalDayOfWeek = commitdetail.DayOfWeek.ToString
                                    End If
                                    my_available_service.IsServiceAvailable = True
                                    Print_("One Rate Service: " & my_available_service.ServiceCode)
                                    ' Only the first service that matches is updated for each
                                    ' commit detail; a later service that maps to the same type
                                    ' keeps its old values.
                                    Exit For
                                End If
                            Next
                        Next
                    End If
                Next
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
            ' The fault text is also sent to debug output, beside the message box text.
            Print_(If(eX.Detail?.LastChild?.InnerText, eX.Message))
        Catch ex As Exception
            ErrorMessage(ex, "Failed to get a response for One Rate & TimeInTransit request...", "")
        End Try
        Return returnvalue
    End Function

#Region "Creating Function"
    ''' <summary>
    ''' No ServiceType is set, so the reply covers every One Rate service. Packaging comes from
    ''' package 1 and is sent (One Rate requires FedEx packaging).
    ''' </summary>
    Private Function create_RateRequestObject(ByVal obj As CommonShip._baseShipment) As RateOne_v15.RequestedShipment
        ' Builds the parts shared by every package's call; the line items are added later, one per
        ' call, by the caller.
        Dim returnvalue As New RateOne_v15.RequestedShipment()
        With returnvalue
            ' The Specified flags make the serializer emit these value fields.
            .ShipTimestamp = obj.CarrierService.ShipDate
            .ShipTimestampSpecified = True
            .DropoffType = RateOne_v15.DropoffType.REGULAR_PICKUP
            .DropoffTypeSpecified = True
            ' Package 1's packaging applies to the whole shipment.
            Dim package As CommonShip._baseShipmentPackage = obj.Packages(1)
            ' The ship and rate PackagingType enums list the same members in the same order.
            .PackagingType = FedEx_Data2XML.GetPackagingType(package.PackagingType)
            .PackagingTypeSpecified = True
            ' Only the shipper carries an account number; the empty string leaves
            ' Recipient.AccountNumber unset.
            .Shipper = create_ContactParty(obj.ShipFromContact, FedEx_Data2XML.CSP_AccountNumber)
            .Recipient = create_ContactParty(obj.ShipToContact, String.Empty)
            .SpecialServicesRequested = New RateOne_v15.ShipmentSpecialServicesRequested()
            .SpecialServicesRequested.SpecialServiceTypes = {RateOne_v15.ShipmentSpecialServiceType.FEDEX_ONE_RATE}
            ' Sums every package's Weight_LBs and labels the sum with package 1's unit: for
            ' packages of 2 and 3.5 with unit "kg", the total is 5.5 KG.
            Dim total As Double = 0
            For Each item As CommonShip._baseShipmentPackage In obj.Packages
                total += item.Weight_LBs
            Next
            .TotalWeight = create_Weight(total, package.Weight_Units)
            ' An exact, case-sensitive match; any other value, including an empty one, asks for
            ' LIST rates.
            If "PREFERRED" = obj.RateRequestType Then
                .RateRequestTypes = {RateOne_v15.RateRequestType.PREFERRED}
            Else
                .RateRequestTypes = {RateOne_v15.RateRequestType.LIST}
            End If
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' An empty accountNo leaves AccountNumber unset; create_Address and create_Contact fill the
    ''' new Address and Contact in place from the same contact.
    ''' </summary>
    Private Function create_ContactParty(ByVal obj As CommonShip._baseContact, ByVal accountNo As String) As RateOne_v15.Party
        Dim returnvalue As New RateOne_v15.Party()
        With returnvalue
            If accountNo <> String.Empty Then .AccountNumber = accountNo
            .Address = New RateOne_v15.Address()
            .Contact = New RateOne_v15.Contact()
            create_Address(obj, .Address)
            create_Contact(obj, .Contact)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' siquenceno is a 1-based index into shipment.Packages and is also sent as the item's
    ''' SequenceNumber.
    ''' </summary>
    Private Function create_RequestedPackageLineItem(ByVal shipment As CommonShip._baseShipment, ByVal siquenceno As Integer) As RateOne_v15.RequestedPackageLineItem
        Dim returnvalue As New RateOne_v15.RequestedPackageLineItem()
        Dim package As CommonShip._baseShipmentPackage = shipment.Packages(siquenceno)
        With returnvalue
            .SequenceNumber = siquenceno.ToString
            ' Each line item stands for one package, so the group count is always "1".
            .GroupPackageCount = "1"
            .Weight = create_Weight(package.Weight_LBs, package.Weight_Units)
            .Dimensions = New RateOne_v15.Dimensions()
            .Dimensions.Length = package.Dim_Length.ToString
            .Dimensions.Width = package.Dim_Width.ToString
            .Dimensions.Height = package.Dim_Height.ToString
            ' Only "CM", in any case, gives centimetres: "cm" gives CM, while "mm" or an empty
            ' unit gives IN.
            .Dimensions.Units = If("CM" = package.Dim_Units.ToUpper, RateOne_v15.LinearUnits.CM, RateOne_v15.LinearUnits.IN)
            .Dimensions.UnitsSpecified = True
        End With
        Return returnvalue
    End Function
    Private Function create_Weight(ByVal weight As Double, ByVal units As String) As RateOne_v15.Weight
        Dim returnvalue As New RateOne_v15.Weight()
        ' Only "KG", in any case, gives kilograms, and anything else gives LB; the number itself
        ' is passed without conversion.
        returnvalue.Units = If("KG" = units.ToUpper, RateOne_v15.WeightUnits.KG, RateOne_v15.WeightUnits.LB)
        returnvalue.UnitsSpecified = True
        returnvalue.Value = weight
        returnvalue.ValueSpecified = True
        Return returnvalue
    End Function
    ''' <summary>
    ''' The express services One Rate covers; any other code maps to FEDEX_GROUND, which One Rate
    ''' never returns.
    ''' </summary>
    Private Function getServiceType(ByVal serviceABBR As String) As RateOne_v15.ServiceType
        ' Exact matches on the shipment's service code; the six codes listed cover the express
        ' services.
        Select Case serviceABBR
            Case FEDEX.FirstOvernight
                Return RateOne_v15.ServiceType.FIRST_OVERNIGHT
            Case FEDEX.Priority
                Return RateOne_v15.ServiceType.PRIORITY_OVERNIGHT
            Case FEDEX.Standard
                Return RateOne_v15.ServiceType.STANDARD_OVERNIGHT
            Case FEDEX.SecondDayAM
                Return RateOne_v15.ServiceType.FEDEX_2_DAY_AM
            Case FEDEX.SecondDay
                Return RateOne_v15.ServiceType.FEDEX_2_DAY
            Case FEDEX.Saver
                Return RateOne_v15.ServiceType.FEDEX_EXPRESS_SAVER
        End Select
        Return RateOne_v15.ServiceType.FEDEX_GROUND
    End Function
#End Region

    Private Function serializeRateRequest2string(ByVal obj As RateOne_v15.RateRequest) As String
        Dim returnvalue As String
        ' A new serializer and StringWriter are made on each call; the string is taken before the
        ' writer is closed.
        Dim req_xml As XmlSerializer = New XmlSerializer(GetType(RateOne_v15.RateRequest))
        Dim writer As StringWriter = New StringWriter()
        req_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()
        Return returnvalue
    End Function
    Private Function serializeRateResponse2string(ByVal obj As RateOne_v15.RateReply) As String
        Dim returnvalue As String
        ' Same as the request serializer, for the RateReply type.
        Dim resp_xml As XmlSerializer = New XmlSerializer(GetType(RateOne_v15.RateReply))
        Dim writer As StringWriter = New StringWriter()
        resp_xml.Serialize(writer, obj)
        returnvalue = writer.ToString()
        writer.Close()
        Return returnvalue
    End Function

End Module
