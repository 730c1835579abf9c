Imports CommonCode._Debug
Imports CommonCode._Files
Imports CommonCode._Controls
Imports CommonCode._MsgBox
Imports System.Web.Services.Protocols

Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' Open shipments on the OpenShip proxy: a shipment created under its own index (the shipment's
''' TrackingNo), to which packages are added, edited or deleted, then confirmed (labels) or deleted.
''' Each call returns False when the reply holds an ERROR or FAILURE notification; every message not
''' coded "0000" goes to vb_response.ShipmentAlerts.
''' </summary>
Public Module _FedEx_OpenShip

    ''' <summary>
    ''' Builds the common header keyed on the shipment's TrackingNo and attaches a full
    ''' RequestedShipment with every package line. Reply notifications decide the result, and any
    ''' completed detail is read into vb_response.
    ''' </summary>
    Public Function Process_CreateOpenShipment_Request(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webrequest As New OpenShip.CreateOpenShipmentRequest()
            ' If any header step fails (credentials, client detail or version), no service call is
            ' made and the function returns False.
            If create_OpenShipRequest(obj.TrackingNo, webrequest) Then
                webrequest.RequestedShipment = create_RequestObject(obj)
                ' TrackingNo serves as the open shipment's index and also names the saved XML,
                ' e.g. "T1_RequestCreateOpenShipment.xml" and "T1_ReplyCreateOpenShipment.xml".
                Dim webreply As OpenShip.CreateOpenShipmentReply = call_OpenShipService("CreateOpenShipment", obj.TrackingNo, webrequest)
                returnvalue = read_Notifications(webreply.Notifications, vb_response.ShipmentAlerts)
                ' Passes 1 as the position argument. The edit loop passes each package's loop
                ' position there instead.
                If webreply.CompletedShipmentDetail IsNot Nothing Then read_CompletedShipmentDetail(webreply.CompletedShipmentDetail, 1, vb_response)
            End If
        Catch eX As SoapException
            ' The text comes from the last child node of the SOAP fault detail. If Detail or its
            ' last child is Nothing, the null-conditional chain falls back to eX.Message. Either
            ' Catch leaves returnvalue False.
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to create an open shipment...", "")
        End Try
        Return returnvalue
    End Function

    Public Function Process_AddPackagesToOpenShipment(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webrequest As New OpenShip.AddPackagesToOpenShipmentRequest()
            If create_OpenShipRequest(obj.TrackingNo, webrequest) Then
                ' obj.Packages is read 1-based while the array is 0-based. For 3 packages,
                ' items(0..2) get sequence numbers 1..3. A count of 0 gives an empty array and the
                ' loop does not run.
                Dim items(obj.Packages.Count - 1) As OpenShip.RequestedPackageLineItem
                For i As Integer = 1 To obj.Packages.Count
                    items(i - 1) = create_RequestedPackageLineItem(obj.Packages(i), i)
                Next
                webrequest.RequestedPackageLineItems = items
                Dim webreply As OpenShip.AddPackagesToOpenShipmentReply = call_OpenShipService("AddPackagesToOpenShipment", obj.TrackingNo, webrequest)
                returnvalue = read_Notifications(webreply.Notifications, vb_response.ShipmentAlerts)
                If webreply.CompletedShipmentDetail IsNot Nothing Then read_CompletedShipmentDetail(webreply.CompletedShipmentDetail, 1, vb_response)
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to add packages to the open shipment...", "")
        End Try
        Return returnvalue
    End Function

    ''' <summary>
    ''' One modifyPackageInOpenShipment a package, the package named by its TrackingNo. The value
    ''' returned is the last call's.
    ''' </summary>
    Public Function Process_EditPackageInOpenShipment(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            ' Each package gets its own request and its own service call. An exception on one
            ' package skips all later packages and returns False, whatever earlier calls returned.
            For i As Integer = 1 To obj.Packages.Count
                Dim package As CommonShip._baseShipmentPackage = obj.Packages(i)
                Dim webrequest As New OpenShip.ModifyPackageInOpenShipmentRequest()
                If create_OpenShipRequest(obj.TrackingNo, webrequest) Then
                    webrequest.TrackingId = create_TrackingId(package.TrackingNo)
                    ' A positive SequenceNo is kept. Otherwise the loop position is used, e.g. the
                    ' second package with SequenceNo 0 is sent as sequence 2.
                    webrequest.RequestedPackageLineItem = create_RequestedPackageLineItem(package, If(0 < package.SequenceNo, package.SequenceNo, i))
                    ' Saved files are named by PackageID here rather than the shipment TrackingNo,
                    ' so each package's request and reply get separate files.
                    Dim webreply As OpenShip.ModifyPackageInOpenShipmentReply = call_OpenShipService("ModifyPackageInOpenShipment", package.PackageID, webrequest)
                    returnvalue = read_Notifications(webreply.Notifications, vb_response.ShipmentAlerts)
                    If webreply.CompletedShipmentDetail IsNot Nothing Then read_CompletedShipmentDetail(webreply.CompletedShipmentDetail, i, vb_response)
                End If
            Next
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to edit a package of the open shipment...", "")
        End Try
        Return returnvalue
    End Function

    Public Function Process_DeletePackagesFromOpenShipment(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webrequest As New OpenShip.DeletePackagesFromOpenShipmentRequest()
            If create_OpenShipRequest(obj.TrackingNo, webrequest) Then
                ' Every listed package is removed in a single call, identified by its own
                ' TrackingNo. This reply's CompletedShipmentDetail is not read.
                Dim trackingIds(obj.Packages.Count - 1) As OpenShip.TrackingId
                For i As Integer = 1 To obj.Packages.Count
                    trackingIds(i - 1) = create_TrackingId(obj.Packages(i).TrackingNo)
                Next
                webrequest.TrackingIds = trackingIds
                Dim webreply As OpenShip.DeletePackagesFromOpenShipmentReply = call_OpenShipService("DeletePackagesFromOpenShipment", obj.TrackingNo, webrequest)
                returnvalue = read_Notifications(webreply.Notifications, vb_response.ShipmentAlerts)
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to delete packages from the open shipment...", "")
        End Try
        Return returnvalue
    End Function

    ''' <summary>
    ''' Confirms the open shipment: its packages' tracking numbers and labels fill vb_response.Packages
    ''' in order, with the delivery date or transit time.
    ''' </summary>
    Public Function Process_ConfirmOpenShipment_Request(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webrequest As New OpenShip.ConfirmOpenShipmentRequest()
            If create_OpenShipRequest(obj.TrackingNo, webrequest) Then
                ' The label specification is sent again at confirmation, built the same way as the
                ' one attached at creation in create_RequestObject.
                webrequest.LabelSpecification = create_LabelSpecification()
                Dim webreply As OpenShip.ConfirmOpenShipmentReply = call_OpenShipService("ConfirmOpenShipment", obj.TrackingNo, webrequest)
                returnvalue = read_Notifications(webreply.Notifications, vb_response.ShipmentAlerts)
                If webreply.CompletedShipmentDetail IsNot Nothing Then read_CompletedShipmentDetail(webreply.CompletedShipmentDetail, 1, vb_response)
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to confirm the open shipment...", "")
        End Try
        Return returnvalue
    End Function

    Public Function Process_DeleteOpenShipment_Request(ByVal srSetup As Object, ByVal obj As CommonShip._baseShipment, ByRef vb_response As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            Dim webrequest As New OpenShip.DeleteOpenShipmentRequest()
            If create_OpenShipRequest(obj.TrackingNo, webrequest) Then
                ' Deletion needs only the header, whose Index names the open shipment to remove.
                Dim webreply As OpenShip.DeleteOpenShipmentReply = call_OpenShipService("DeleteOpenShipment", obj.TrackingNo, webrequest)
                returnvalue = read_Notifications(webreply.Notifications, vb_response.ShipmentAlerts)
            End If
        Catch eX As SoapException
            ErrorMessage(If(eX.Detail?.LastChild?.InnerText, eX.Message), eX.Message, "")
        Catch ex As Exception
            ErrorMessage(ex, "Failed to delete the open shipment...", "")
        End Try
        Return returnvalue
    End Function

#Region "Calling the Service"
    ''' <summary>
    ''' Late-bound for every open-ship request: credentials, client detail, version (ship 9), the
    ''' open shipment's index, which is also the transaction ID.
    ''' </summary>
    Private Function create_OpenShipRequest(ByVal index As String, ByRef request As Object) As Boolean
        ' request is late-bound, so each member set below is resolved at run time and must exist
        ' on whichever OpenShip request type is passed. The empty sub-objects are created first so
        ' the create_ helpers can fill them.
        Dim returnvalue As Boolean = False
        With request
            .WebAuthenticationDetail = New OpenShip.WebAuthenticationDetail()
            .WebAuthenticationDetail.ParentCredential = New OpenShip.WebAuthenticationCredential()
            .WebAuthenticationDetail.UserCredential = New OpenShip.WebAuthenticationCredential()
            .ClientDetail = New OpenShip.ClientDetail()
            .Version = New OpenShip.VersionId()
            .TransactionDetail = New OpenShip.TransactionDetail()
            .TransactionDetail.CustomerTransactionId = index
            .Index = index
            ' AndAlso stops at the first False. For example, a failed parent credential leaves the
            ' user credential, client detail and version unfilled, and the function returns False.
            returnvalue = create_WebAuthenticationCredential(FedEx_Data2XML.Web_CspCredential_Key, FedEx_Data2XML.Web_CspCredential_Pass, .WebAuthenticationDetail.ParentCredential) AndAlso
                          create_WebAuthenticationCredential(FedEx_Data2XML.Web_UserCredential_Key, FedEx_Data2XML.Web_UserCredential_Pass, .WebAuthenticationDetail.UserCredential) AndAlso
                          create_ClientDetail(.ClientDetail) AndAlso
                          create_Version("ship", 9, 0, 0, .Version)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' Calls the named operation (createOpenShipment for "CreateOpenShipment"), saving the request
    ''' and the reply as "name_RequestOperation.xml" and "name_ReplyOperation.xml".
    ''' </summary>
    Private Function call_OpenShipService(ByVal operation As String, ByVal name As String, ByVal webrequest As Object) As Object
        ' A new proxy is built per call, with its Url read from FedEx_Data2XML.Connect2ServerURL
        ' at that moment.
        Dim webservice As New OpenShip.OpenShipService
        webservice.Url = FedEx_Data2XML.Connect2ServerURL
        ' Request and reply files are written unless a file named no_xml.txt exists in
        ' Path_SaveDocXML, so creating that file switches off all saving for every operation.
        Dim isToSave As Boolean = (IsFileExist(Path_SaveDocXML & "\no_xml.txt", False) = False)
        If isToSave Then save_XML(webrequest, Path_SaveDocXML & "\" & name & "_Request" & operation & ".xml")
        ' The proxy method name is the operation with its first letter lower-cased, e.g.
        ' "ConfirmOpenShipment" becomes "confirmOpenShipment". The call is late-bound, so a
        ' misspelt operation fails only at run time. Any exception, including a SoapException, is
        ' thrown on to the Process_ caller's Catch blocks.
        Dim webreply As Object = CallByName(webservice, LCase(Left(operation, 1)) & Mid(operation, 2), CallType.Method, webrequest)
        ' The reply file is written only after the call returns. A call that throws leaves only
        ' the request file on disk.
        If isToSave Then save_XML(webreply, Path_SaveDocXML & "\" & name & "_Reply" & operation & ".xml")
        Return webreply
    End Function
    ''' <summary>
    ''' Serializes obj by its run-time type into a string, then loads it into an XmlDocument and
    ''' saves it to path. A serialization or write error throws into call_OpenShipService. For the
    ''' request, that happens before the service call, so nothing is sent.
    ''' </summary>
    Private Sub save_XML(ByVal obj As Object, ByVal path As String)
        Dim writer As StringWriter = New StringWriter()
        Dim xml As XmlSerializer = New XmlSerializer(obj.GetType)
        xml.Serialize(writer, obj)
        Dim xmlDoc As New Xml.XmlDocument()
        xmlDoc.LoadXml(writer.ToString())
        writer.Close()
        xmlDoc.Save(path)
    End Sub
#End Region

#Region "Creating Function"
    ''' <summary>
    ''' Builds the RequestedShipment sent only by Process_CreateOpenShipment_Request. Ship date and
    ''' service come from CarrierService, dropoff is fixed to regular pickup, and rates are
    ''' requested as LIST.
    ''' </summary>
    Private Function create_RequestObject(ByVal obj As CommonShip._baseShipment) As OpenShip.RequestedShipment
        Dim returnvalue As New OpenShip.RequestedShipment()
        With returnvalue
            .ShipTimestamp = obj.CarrierService.ShipDate
            .ShipTimestampSpecified = True
            .DropoffType = OpenShip.DropoffType.REGULAR_PICKUP
            .DropoffTypeSpecified = True
            ' The ship/v17 and openship/v9 enums list the same members in the same order.
            .ServiceType = FedEx_Data2XML.GetServiceType(obj.CarrierService.ServiceABBR)
            .ServiceTypeSpecified = True
            ' Packages(1) is the first package. Its packaging type covers the whole shipment, and
            ' its weight units label the total weight built below.
            Dim package As CommonShip._baseShipmentPackage = obj.Packages(1)
            .PackagingType = FedEx_Data2XML.GetPackagingType(package.PackagingType)
            .PackagingTypeSpecified = True
            ' The shipper carries the CSP account number. The recipient gets an empty string, so
            ' create_ContactParty sets no account number on it.
            .Shipper = create_ContactParty(obj.ShipFromContact, FedEx_Data2XML.CSP_AccountNumber)
            .Recipient = create_ContactParty(obj.ShipToContact, String.Empty)
            .ShippingChargesPayment = New OpenShip.Payment()
            Dim contact As CommonShip._baseContact = Nothing
            ' contact starts as Nothing and is tested right after the call. A Payor with the
            ' client account number is added only when it comes back set.
            .ShippingChargesPayment.PaymentType = GetPaymentType(FedEx_Data2XML.PaymentType, obj, contact)
            If contact IsNot Nothing Then
                .ShippingChargesPayment.Payor = New OpenShip.Payor()
                .ShippingChargesPayment.Payor.ResponsibleParty = create_ContactParty(contact, FedEx_Data2XML.Client_AccountNumber)
            End If
            .LabelSpecification = create_LabelSpecification()
            .RateRequestTypes = {OpenShip.RateRequestType.LIST}
            .PackageCount = obj.Packages.Count.ToString
            Dim items(obj.Packages.Count - 1) As OpenShip.RequestedPackageLineItem
            Dim total As Double = 0
            For i As Integer = 1 To obj.Packages.Count
                items(i - 1) = create_RequestedPackageLineItem(obj.Packages(i), i)
                ' The total adds each package's Weight_LBs as stored, e.g. 2.5 + 4 gives 6.5, with
                ' no unit conversion between packages.
                total += obj.Packages(i).Weight_LBs
            Next
            .TotalWeight = create_Weight(total, package.Weight_Units)
            .RequestedPackageLineItems = items
        End With
        Return returnvalue
    End Function
    Private Function create_ContactParty(ByVal obj As CommonShip._baseContact, ByVal accountNo As String) As OpenShip.Party
        Dim returnvalue As New OpenShip.Party()
        With returnvalue
            ' An empty accountNo leaves AccountNumber unset rather than sending an empty value.
            If accountNo <> String.Empty Then .AccountNumber = accountNo
            .Address = New OpenShip.Address()
            .Contact = New OpenShip.Contact()
            create_Address(obj, .Address)
            create_Contact(obj, .Contact)
        End With
        Return returnvalue
    End Function
    ''' <summary>
    ''' "Thermal" gives EPL2 on 4x6 stock, anything else PDF, as _FedExWeb's label.
    ''' </summary>
    Private Function create_LabelSpecification() As OpenShip.LabelSpecification
        Dim returnvalue As New OpenShip.LabelSpecification()
        With returnvalue
            .LabelFormatType = OpenShip.LabelFormatType.COMMON2D
            .LabelFormatTypeSpecified = True
            ' ImageTypeSpecified is set before the branch because both branches assign ImageType.
            ' Only the thermal branch sets a stock type, so PDF labels carry none.
            .ImageTypeSpecified = True
            If Contains(FedEx_Data2XML.LabelImageType, "Thermal", False) Then
                .ImageType = OpenShip.ShippingDocumentImageType.EPL2
                .LabelStockType = OpenShip.LabelStockType.STOCK_4X6
                .LabelStockTypeSpecified = True
            Else
                .ImageType = OpenShip.ShippingDocumentImageType.PDF
            End If
        End With
        Return returnvalue
    End Function
    Private Function create_TrackingId(ByVal trackingNo As String) As OpenShip.TrackingId
        Dim returnvalue As New OpenShip.TrackingId()
        With returnvalue
            .TrackingIdType = OpenShip.TrackingIdType.FEDEX
            .TrackingIdTypeSpecified = True
            .TrackingNumber = trackingNo
        End With
        Return returnvalue
    End Function
    Private Function create_RequestedPackageLineItem(ByVal package As CommonShip._baseShipmentPackage, ByVal siquenceno As Integer) As OpenShip.RequestedPackageLineItem
        Dim returnvalue As New OpenShip.RequestedPackageLineItem()
        With returnvalue
            ' The sequence number is sent as text. Callers pass 1-based positions or a package's
            ' own SequenceNo.
            .SequenceNumber = siquenceno.ToString
            .InsuredValue = New OpenShip.Money()
            .InsuredValue.Amount = package.DeclaredValue
            .InsuredValue.Currency = package.Currency_Type
            .Weight = create_Weight(package.Weight_LBs, package.Weight_Units)
            .Dimensions = New OpenShip.Dimensions()
            .Dimensions.Length = package.Dim_Length.ToString
            .Dimensions.Width = package.Dim_Width.ToString
            .Dimensions.Height = package.Dim_Height.ToString
            ' Only "CM" in any letter case selects centimetres. Every other unit string, including
            ' inches or anything unrecognised, is sent as IN. Dimensions are sent as their
            ' ToString text.
            .Dimensions.Units = If("CM" = package.Dim_Units.ToUpper, OpenShip.LinearUnits.CM, OpenShip.LinearUnits.IN)
            .CustomerReferences = {New OpenShip.CustomerReference()}
            .CustomerReferences(0).CustomerReferenceType = OpenShip.CustomerReferenceType.CUSTOMER_REFERENCE
            .CustomerReferences(0).CustomerReferenceTypeSpecified = True
            ' The package's PackageID is sent as the single customer reference on the line item.
            .CustomerReferences(0).Value = package.PackageID
        End With
        Return returnvalue
    End Function
    Private Function create_Weight(ByVal weight As Double, ByVal units As String) As OpenShip.Weight
        Dim returnvalue As New OpenShip.Weight()
        ' Only "KG" in any letter case selects kilograms, and anything else becomes LB. The weight
        ' value itself is passed through unchanged.
        returnvalue.Units = If("KG" = units.ToUpper, OpenShip.WeightUnits.KG, OpenShip.WeightUnits.LB)
        returnvalue.Value = weight
        Return returnvalue
    End Function
#End Region

End Module
