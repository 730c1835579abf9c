Imports CommonCode._Controls
Imports CommonShip._Enums

''' <summary>
''' The account, credential and label values every FedEx request is built from, and the mappers
''' from the program's own codes to the ship proxy's enums. Convert_VB6Setup2DotNetObject fills
''' the values from the caller's setup object; the Test_* loaders fill them from the settings.
''' </summary>
Public Module FedEx_Data2XML

    ''' <summary>The one endpoint every service is sent to.</summary>
    Public Connect2ServerURL As String = String.Empty
    ''' <summary>The software provider's own (parent) credential, from the settings.</summary>
    Public Web_CspCredential_Key As String = String.Empty
    Public Web_CspCredential_Pass As String = String.Empty
    ''' <summary>The store's user credential, returned by registration.</summary>
    Public Web_UserCredential_Key As String = String.Empty
    Public Web_UserCredential_Pass As String = String.Empty
    Public CSP_AccountNumber As String = String.Empty
    Public CSP_SolutionId As String = String.Empty
    Public Client_AccountNumber As String = String.Empty
    Public Client_MeterNumber As String = String.Empty
    Public Client_ProductId As String = String.Empty
    Public Client_ProductVersion As String = String.Empty
    ''' <summary>Folder of the request/reply XML files and of the label files.</summary>
    Public Path_SaveDocXML As String = String.Empty
    ''' <summary>"Thermal" gives EPL2 labels; anything else gives PDF.</summary>
    Public LabelImageType As String = String.Empty
    ''' <summary>Who pays the shipping charges: SENDER, RECIPIENT, THIRD_PARTY, COLLECT.</summary>
    Public PaymentType As String = "SENDER"
    ''' <summary>True sends to the test server.</summary>
    Public IsItTEST As Boolean

#Region "Setup"
    ''' <summary>
    ''' Reads the store's FedEx setup from the caller's (VB6) setup object, late-bound: AccountNumber,
    ''' MeterNumber, UserKey, UserPassword, IsTest, LabelImageType, LabelFilePath and PaymentType.
    ''' The provider's credential and the server come from the settings. False when there is no
    ''' setup or it lacks one of those members.
    ''' </summary>
    Public Function Convert_VB6Setup2DotNetObject(ByVal vb6_setup As Object) As Boolean
        Dim returnvalue As Boolean = False
        Try
            If vb6_setup IsNot Nothing Then
                With vb6_setup
                    CSP_AccountNumber = .AccountNumber
                    Client_AccountNumber = .AccountNumber
                    Client_MeterNumber = .MeterNumber
                    Web_UserCredential_Key = .UserKey
                    Web_UserCredential_Pass = .UserPassword
                    IsItTEST = .IsTest
                    LabelImageType = .LabelImageType
                    Path_SaveDocXML = .LabelFilePath
                    PaymentType = .PaymentType
                End With
                load_ProviderCredentials()
                returnvalue = True
            End If
        Catch ex As Exception
            CommonCode._MsgBox.ErrorMessage(ex, "Failed to read the FedEx setup...", "")
        End Try
        Return returnvalue
    End Function

    ''' <summary>
    ''' Loads the provider's credential and the server (test or production, by IsItTEST) from the
    ''' settings, keeping the store's account and user credential as they are.
    ''' </summary>
    Public Sub Test_LoadCredentials()
        load_ProviderCredentials()
    End Sub

    ''' <summary>
    ''' Loads the test account of the settings (account, meter, user key and password, XML folder)
    ''' on top of the provider's credential and the server.
    ''' </summary>
    Public Sub Test_Load_TestCredentials()
        load_ProviderCredentials()
        With My.Settings
            CSP_AccountNumber = .FedExTest_AccountNumber
            Client_AccountNumber = .FedExTest_AccountNumber
            Client_MeterNumber = .FedExTest_MeterNumber
            Web_UserCredential_Key = .FedExTest_UserKey
            Web_UserCredential_Pass = .FedExTest_UserPassword
            Path_SaveDocXML = .FedExTest_Path_SaveDocXML
        End With
    End Sub

    Private Sub load_ProviderCredentials()
        With My.Settings
            Web_CspCredential_Key = .FedEx_CspKey
            Web_CspCredential_Pass = .FedEx_CspPassword
            CSP_SolutionId = .FedEx_CspSolutionId
            Client_ProductId = .FedEx_ClientProductId
            Client_ProductVersion = .FedEx_ClientProductVersion
            If IsItTEST Then
                Connect2ServerURL = .FedEx_TestServerURL
            Else
                Connect2ServerURL = .FedEx_ServerURL
            End If
        End With
    End Sub
#End Region

#Region "Mappers"
    ''' <summary>
    ''' Any service code not listed gives GROUND_HOME_DELIVERY, as the rate mapping does.
    ''' </summary>
    Public Function GetServiceType(ByVal serviceABBR As String) As ShipService_v12.ServiceType
        Dim returnvalue As ShipService_v12.ServiceType = ShipService_v12.ServiceType.GROUND_HOME_DELIVERY
        Select Case serviceABBR
            Case FEDEX.Ground, FEDEX.CanadaGround
                returnvalue = ShipService_v12.ServiceType.FEDEX_GROUND
            Case FEDEX.FirstOvernight
                returnvalue = ShipService_v12.ServiceType.FIRST_OVERNIGHT
            Case FEDEX.SecondDay
                returnvalue = ShipService_v12.ServiceType.FEDEX_2_DAY
            Case FEDEX.SecondDayAM
                returnvalue = ShipService_v12.ServiceType.FEDEX_2_DAY_AM
            Case FEDEX.Priority
                returnvalue = ShipService_v12.ServiceType.PRIORITY_OVERNIGHT
            Case FEDEX.Standard
                returnvalue = ShipService_v12.ServiceType.STANDARD_OVERNIGHT
            Case FEDEX.Saver
                returnvalue = ShipService_v12.ServiceType.FEDEX_EXPRESS_SAVER
            Case FEDEX.Intl_First
                returnvalue = ShipService_v12.ServiceType.INTERNATIONAL_FIRST
            Case FEDEX.Intl_Priority
                returnvalue = ShipService_v12.ServiceType.INTERNATIONAL_PRIORITY
            Case FEDEX.Intl_Economy
                returnvalue = ShipService_v12.ServiceType.INTERNATIONAL_ECONOMY
            Case FEDEX.Freight_1Day
                returnvalue = ShipService_v12.ServiceType.FEDEX_1_DAY_FREIGHT
            Case FEDEX.Freight_2Day
                returnvalue = ShipService_v12.ServiceType.FEDEX_2_DAY_FREIGHT
            Case FEDEX.Freight_3Day
                returnvalue = ShipService_v12.ServiceType.FEDEX_3_DAY_FREIGHT
        End Select
        Return returnvalue
    End Function

    ''' <summary>
    ''' The same tests as the rate mapping, in the same order; anything else is YOUR_PACKAGING.
    ''' </summary>
    Public Function GetPackagingType(ByVal srPackagingType As String) As ShipService_v12.PackagingType
        Dim returnvalue As ShipService_v12.PackagingType = ShipService_v12.PackagingType.YOUR_PACKAGING
        If Contains(srPackagingType, "Letter", False) Or
            Contains(srPackagingType, "Env", False) Then
            returnvalue = ShipService_v12.PackagingType.FEDEX_ENVELOPE
        ElseIf Contains(srPackagingType, "Box", False) And
            Contains(srPackagingType, "10kg", False) Then
            returnvalue = ShipService_v12.PackagingType.FEDEX_10KG_BOX
        ElseIf Contains(srPackagingType, "Box", False) And
            Contains(srPackagingType, "25kg", False) Then
            returnvalue = ShipService_v12.PackagingType.FEDEX_25KG_BOX
        ElseIf Contains(srPackagingType, "Box", False) Then
            returnvalue = ShipService_v12.PackagingType.FEDEX_BOX
        ElseIf Contains(srPackagingType, "Pak", False) Then
            returnvalue = ShipService_v12.PackagingType.FEDEX_PAK
        ElseIf Contains(srPackagingType, "Tube", False) Then
            returnvalue = ShipService_v12.PackagingType.FEDEX_TUBE
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' The label file's extension for the image type create_LabelSpecification asks for.
    ''' </summary>
    Public Function GetLabel_FileExtension(ByVal labelImageType As String) As String
        If Contains(labelImageType, "Thermal", False) Then
            Return "epl"
        End If
        Return "pdf"
    End Function

    ''' <summary>
    ''' Maps the payment type text; payor receives the contact who pays (the shipper for SENDER and
    ''' THIRD_PARTY, the recipient for RECIPIENT). Anything not listed is SENDER.
    ''' </summary>
    Public Function GetPaymentType(ByVal type As String, ByVal shp As CommonShip._baseShipment, ByRef payor As CommonShip._baseContact) As ShipService_v12.PaymentType
        Dim returnvalue As ShipService_v12.PaymentType = ShipService_v12.PaymentType.SENDER
        payor = shp.ShipperContact
        If Contains(type, "RECIPIENT", False) Then
            returnvalue = ShipService_v12.PaymentType.RECIPIENT
            payor = shp.ShipToContact
        ElseIf Contains(type, "THIRD", False) Then
            returnvalue = ShipService_v12.PaymentType.THIRD_PARTY
        ElseIf Contains(type, "COLLECT", False) Then
            returnvalue = ShipService_v12.PaymentType.COLLECT
            payor = Nothing
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' The same tests as the rate mapping, in the same order. Anything unrecognised returns False
    ''' and leaves type unchanged.
    ''' </summary>
    Public Function GetShipmentSpecialServiceType(ByVal optionType As String, ByRef type As ShipService_v12.ShipmentSpecialServiceType) As Boolean
        Dim returnvalue As Boolean = True
        If Contains(optionType, "COD", True) Then
            type = ShipService_v12.ShipmentSpecialServiceType.COD
        ElseIf Contains(optionType, "Dry", False) AndAlso
            Contains(optionType, "Ice", False) Then
            type = ShipService_v12.ShipmentSpecialServiceType.DRY_ICE
        ElseIf Contains(optionType, "EMAIL", False) Then
            type = ShipService_v12.ShipmentSpecialServiceType.EMAIL_NOTIFICATION
        ElseIf Contains(optionType, "Home", False) AndAlso
            Contains(optionType, "Delivery", False) Then
            type = ShipService_v12.ShipmentSpecialServiceType.HOME_DELIVERY_PREMIUM
        ElseIf Contains(optionType, "Saturday", False) AndAlso
            Contains(optionType, "Delivery", False) Then
            type = ShipService_v12.ShipmentSpecialServiceType.SATURDAY_DELIVERY
        ElseIf Contains(optionType, "Saturday", False) AndAlso
            Contains(optionType, "Pickup", False) Then
            type = ShipService_v12.ShipmentSpecialServiceType.SATURDAY_PICKUP
        ElseIf Contains(optionType, "HOLD", False) AndAlso
            Contains(optionType, "LOCATION", False) Then
            type = ShipService_v12.ShipmentSpecialServiceType.HOLD_AT_LOCATION
        ElseIf Contains(optionType, "Future", False) AndAlso
            Contains(optionType, "Day", False) Then
            type = ShipService_v12.ShipmentSpecialServiceType.FUTURE_DAY_SHIPMENT
        ElseIf Contains(optionType, "INSIDE", False) AndAlso
            Contains(optionType, "DELIVERY", False) Then
            type = ShipService_v12.ShipmentSpecialServiceType.INSIDE_DELIVERY
        ElseIf Contains(optionType, "INSIDE", False) AndAlso
            Contains(optionType, "PICKUP", False) Then
            type = ShipService_v12.ShipmentSpecialServiceType.INSIDE_PICKUP
        Else
            returnvalue = False
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' Anything unrecognised returns False and leaves type unchanged.
    ''' </summary>
    Public Function GetPackageSpecialServiceType(ByVal optionType As String, ByRef type As ShipService_v12.PackageSpecialServiceType) As Boolean
        Dim returnvalue As Boolean = True
        If Contains(optionType, "COD", True) Then
            type = ShipService_v12.PackageSpecialServiceType.COD
        ElseIf Contains(optionType, "Dangerous", False) Then
            type = ShipService_v12.PackageSpecialServiceType.DANGEROUS_GOODS
        ElseIf Contains(optionType, "Dry", False) AndAlso
            Contains(optionType, "Ice", False) Then
            type = ShipService_v12.PackageSpecialServiceType.DRY_ICE
        ElseIf Contains(optionType, "Non", False) AndAlso
            Contains(optionType, "Standard", False) Then
            type = ShipService_v12.PackageSpecialServiceType.NON_STANDARD_CONTAINER
        ElseIf Contains(optionType, "Signature", False) Then
            type = ShipService_v12.PackageSpecialServiceType.SIGNATURE_OPTION
        Else
            returnvalue = False
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' "Indirect" is tested before "Direct", which it contains. Anything else is SERVICE_DEFAULT.
    ''' </summary>
    Public Function GetSignatureOptionType(ByVal description As String) As ShipService_v12.SignatureOptionType
        Dim returnvalue As ShipService_v12.SignatureOptionType = ShipService_v12.SignatureOptionType.SERVICE_DEFAULT
        If Contains(description, "Adult", False) Then
            returnvalue = ShipService_v12.SignatureOptionType.ADULT
        ElseIf Contains(description, "Indirect", False) Then
            returnvalue = ShipService_v12.SignatureOptionType.INDIRECT
        ElseIf Contains(description, "Direct", False) Then
            returnvalue = ShipService_v12.SignatureOptionType.DIRECT
        ElseIf Contains(description, "No", False) AndAlso
            Contains(description, "Signature", False) Then
            returnvalue = ShipService_v12.SignatureOptionType.NO_SIGNATURE_REQUIRED
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' Contents that name no purpose (documents, for example) are NOT_SOLD.
    ''' </summary>
    Public Function GetPurposeOfShipmentType(ByVal contents As String) As ShipService_v12.PurposeOfShipmentType
        Dim returnvalue As ShipService_v12.PurposeOfShipmentType = ShipService_v12.PurposeOfShipmentType.NOT_SOLD
        If Contains(contents, "Gift", False) Then
            returnvalue = ShipService_v12.PurposeOfShipmentType.GIFT
        ElseIf Contains(contents, "Sample", False) Then
            returnvalue = ShipService_v12.PurposeOfShipmentType.SAMPLE
        ElseIf Contains(contents, "Repair", False) OrElse
            Contains(contents, "Return", False) Then
            returnvalue = ShipService_v12.PurposeOfShipmentType.REPAIR_AND_RETURN
        ElseIf Contains(contents, "Personal", False) Then
            returnvalue = ShipService_v12.PurposeOfShipmentType.PERSONAL_EFFECTS
        ElseIf Contains(contents, "Merchandise", False) OrElse
            Contains(contents, "Sold", False) Then
            returnvalue = ShipService_v12.PurposeOfShipmentType.SOLD
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' The option is the enum's own name, spaces allowed for underscores. Anything else returns
    ''' False and leaves type unchanged.
    ''' </summary>
    Public Function GetB13AFilingOptionType(ByVal filingOption As String, ByRef type As ShipService_v12.B13AFilingOptionType) As Boolean
        Dim returnvalue As Boolean = True
        Select Case Replace(UCase(filingOption), " ", "_")
            Case "FEDEX_TO_STAMP"
                type = ShipService_v12.B13AFilingOptionType.FEDEX_TO_STAMP
            Case "FILED_ELECTRONICALLY"
                type = ShipService_v12.B13AFilingOptionType.FILED_ELECTRONICALLY
            Case "MANUALLY_ATTACHED"
                type = ShipService_v12.B13AFilingOptionType.MANUALLY_ATTACHED
            Case "NOT_REQUIRED"
                type = ShipService_v12.B13AFilingOptionType.NOT_REQUIRED
            Case "SUMMARY_REPORTING"
                type = ShipService_v12.B13AFilingOptionType.SUMMARY_REPORTING
            Case Else
                returnvalue = False
        End Select
        Return returnvalue
    End Function

    ''' <summary>
    ''' Anything not naming an evening or an appointment is DATE_CERTAIN (the detail always carries
    ''' the delivery date).
    ''' </summary>
    Public Function GetHomeDeliveryPremiumType(ByVal description As String) As ShipService_v12.HomeDeliveryPremiumType
        Dim returnvalue As ShipService_v12.HomeDeliveryPremiumType = ShipService_v12.HomeDeliveryPremiumType.DATE_CERTAIN
        If Contains(description, "Evening", False) Then
            returnvalue = ShipService_v12.HomeDeliveryPremiumType.EVENING
        ElseIf Contains(description, "Appointment", False) Then
            returnvalue = ShipService_v12.HomeDeliveryPremiumType.APPOINTMENT
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' From the COD return payment type (read by its name); any check not named is ANY.
    ''' </summary>
    Public Function GetCodCollectionType(ByVal payType As Object) As ShipService_v12.CodCollectionType
        Dim returnvalue As ShipService_v12.CodCollectionType = ShipService_v12.CodCollectionType.ANY
        Dim name As String = payType.ToString
        If Contains(name, "CASH", False) Then
            returnvalue = ShipService_v12.CodCollectionType.CASH
        ElseIf Contains(name, "COMPANY", False) Then
            returnvalue = ShipService_v12.CodCollectionType.COMPANY_CHECK
        ElseIf Contains(name, "PERSONAL", False) Then
            returnvalue = ShipService_v12.CodCollectionType.PERSONAL_CHECK
        ElseIf Contains(name, "GUARANTEED", False) OrElse
            Contains(name, "MONEY", False) OrElse
            Contains(name, "CERTIFIED", False) Then
            returnvalue = ShipService_v12.CodCollectionType.GUARANTEED_FUNDS
        End If
        Return returnvalue
    End Function

    ''' <summary>
    ''' From the COD charge type (read by its name); anything not named is COD_SURCHARGE.
    ''' </summary>
    Public Function GetCodAddTransportationChargesType(ByVal chargeType As Object) As ShipService_v12.CodAddTransportationChargeBasisType
        Dim returnvalue As ShipService_v12.CodAddTransportationChargeBasisType = ShipService_v12.CodAddTransportationChargeBasisType.COD_SURCHARGE
        Dim name As String = chargeType.ToString
        If Contains(name, "TOTAL", False) Then
            returnvalue = ShipService_v12.CodAddTransportationChargeBasisType.TOTAL_CUSTOMER_CHARGE
        ElseIf Contains(name, "NET_FREIGHT", False) Then
            returnvalue = ShipService_v12.CodAddTransportationChargeBasisType.NET_FREIGHT
        ElseIf Contains(name, "NET", False) Then
            returnvalue = ShipService_v12.CodAddTransportationChargeBasisType.NET_CHARGE
        End If
        Return returnvalue
    End Function
#End Region

End Module
