Imports CommonCode

''' <summary>
''' Copies a shipment the front end built (a VB6 object with the members of _baseShipment, read
''' late-bound; a _baseShipment works as well) into new .NET objects.
''' </summary>
Public Module VB62DotNet

    ''' <summary>
    ''' Fills toShipment with copies of fromShipment's contacts, carrier service and its
    ''' surcharges, packages (with their surcharges, dry ice and COD), commercial invoice with its
    ''' commodities, and hold-at-location contact. Members left Nothing in the source keep
    ''' toShipment's own. Returns False when there is no source or a member is missing.
    ''' </summary>
    Public Function Convert_baseShipmentClass(ByVal fromShipment As Object, ByRef toShipment As _baseShipment) As Boolean
        ' The result starts as False, so a missing source and any exception caught below both
        ' report failure; only reaching the end of the With block sets it to True.
        Convert_baseShipmentClass = False
        Try
            If fromShipment Is Nothing Then Exit Function
            ' When the caller passes Nothing, a new _baseShipment is created and handed back
            ' through the ByRef parameter; otherwise the caller's own object is filled in place.
            If toShipment Is Nothing Then toShipment = New _baseShipment
            With toShipment
                ' fromShipment is typed Object, so each member is looked up at run time. A member
                ' the source lacks throws, the Catch reports it, and the function returns False
                ' with whatever was copied so far already in toShipment.
                If fromShipment.ShipperContact IsNot Nothing Then .ShipperContact = copy_Contact(fromShipment.ShipperContact)
                If fromShipment.ShipFromContact IsNot Nothing Then .ShipFromContact = copy_Contact(fromShipment.ShipFromContact)
                If fromShipment.ShipToContact IsNot Nothing Then .ShipToContact = copy_Contact(fromShipment.ShipToContact)
                If fromShipment.HoldAtLocation IsNot Nothing Then .HoldAtLocation = copy_Contact(fromShipment.HoldAtLocation)
                If fromShipment.CarrierService IsNot Nothing Then .CarrierService = copy_CarrierService(fromShipment.CarrierService)
                ' Packages is replaced rather than merged, so packages toShipment held before are
                ' dropped. The loop runs 1 to Count, matching Collection indexing; an empty source
                ' leaves an empty Collection.
                .Packages = New Collection
                For i As Integer = 1 To fromShipment.Packages.Count
                    .Packages.Add(copy_Package(fromShipment.Packages(i)))
                Next
                If fromShipment.CommInvoice IsNot Nothing Then .CommInvoice = copy_CommInvoice(fromShipment.CommInvoice)
                ' These scalar members are copied unconditionally, so they overwrite toShipment's
                ' values even when the source's are empty.
                .RateRequestType = fromShipment.RateRequestType
                .Comments = fromShipment.Comments
                .TrackingNo = fromShipment.TrackingNo
                .IsDocumentsOnly = fromShipment.IsDocumentsOnly
            End With
            Convert_baseShipmentClass = True
        Catch ex As Exception
            ' Any exception ends here, after the error message is shown, and the function returns
            ' False.
            _MsgBox.ErrorMessage(ex, "Failed to convert the shipment object...", "")
        End Try
    End Function

    ''' <summary>
    ''' Builds a new contact and copies each field one at a time, with every late-bound value
    ''' converted to the field's type on assignment.
    ''' </summary>
    Private Function copy_Contact(ByVal obj As Object) As _baseContact
        Dim contact As New _baseContact
        With contact
            .ContactID = obj.ContactID
            .CompanyName = obj.CompanyName
            .FName = obj.FName
            .LName = obj.LName
            .Addr1 = obj.Addr1
            .Addr2 = obj.Addr2
            .City = obj.City
            .State = obj.State
            .Zip = obj.Zip
            .Province = obj.Province
            .Country = obj.Country
            .CountryCode = obj.CountryCode
            .Tel = obj.Tel
            .Fax = obj.Fax
            .Email = obj.Email
            .Residential = obj.Residential
            .AccountNumber = obj.AccountNumber
            .CreatedOn = obj.CreatedOn
            .UniqueID = obj.UniqueID
            .CLASS_TYPE = obj.CLASS_TYPE
            .CURRENT_STATE = obj.CURRENT_STATE
            .CellCarrier = obj.CellCarrier
            .CellDomain = obj.CellDomain
            .CellPhone = obj.CellPhone
        End With
        Return contact
    End Function

    Private Function copy_CarrierService(ByVal obj As Object) As _baseCarrierService
        ' ShipDate, Carrier and ServiceABBR go through the constructor; the remaining members are
        ' set afterwards.
        Dim service As New _baseCarrierService(obj.ShipDate, obj.Carrier, obj.ServiceABBR)
        With service
            .DeliveryDate = obj.DeliveryDate
            .IsDomestic = obj.IsDomestic
            ' Fills the new service's ServiceSurcharges, which starts empty, rather than assigning
            ' a new collection.
            copy_Surcharges(obj.ServiceSurcharges, .ServiceSurcharges)
            ' When the source has no COD, the new service keeps the default COD object from its
            ' field initializer, not Nothing.
            If obj.ServiceSurchargeCOD IsNot Nothing Then .ServiceSurchargeCOD = copy_COD(obj.ServiceSurchargeCOD)
        End With
        Return service
    End Function

    ''' <summary>
    ''' Appends one new surcharge per source entry, 1-based, copying Name, Description and IsToShow.
    ''' Every entry is copied, including those whose IsToShow is False.
    ''' </summary>
    Private Sub copy_Surcharges(ByVal fromList As Object, ByVal toList As Collection)
        For i As Integer = 1 To fromList.Count
            Dim surcharge As New _baseServiceSurcharge
            surcharge.Name = fromList(i).Name
            surcharge.Description = fromList(i).Description
            surcharge.IsToShow = fromList(i).IsToShow
            toList.Add(surcharge)
        Next
    End Sub

    ''' <summary>
    ''' PaymentType and ChargeType arrive late-bound and are converted to the enum types on
    ''' assignment.
    ''' </summary>
    Private Function copy_COD(ByVal obj As Object) As _baseServiceSurchargeCOD
        Dim cod As New _baseServiceSurchargeCOD
        With cod
            .Amount = obj.Amount
            .CurrencyType = obj.CurrencyType
            .PaymentType = obj.PaymentType
            .ChargeType = obj.ChargeType
            .AddCOD2Total = obj.AddCOD2Total
        End With
        Return cod
    End Function

    Private Function copy_Package(ByVal obj As Object) As _baseShipmentPackage
        ' Weight, dimensions, packaging type and declared value go through the constructor; the
        ' remaining members are set afterwards.
        Dim package As New _baseShipmentPackage(obj.Weight_LBs, obj.Dim_Length, obj.Dim_Width, obj.Dim_Height, obj.PackagingType, obj.DeclaredValue)
        With package
            .PackageID = obj.PackageID
            .SequenceNo = obj.SequenceNo
            .TrackingNo = obj.TrackingNo
            .Weight_Units = obj.Weight_Units
            .Dim_Units = obj.Dim_Units
            .Currency_Type = obj.Currency_Type
            .DeliveryConfirmation = obj.DeliveryConfirmation
            .IsLetter = obj.IsLetter
            copy_Surcharges(obj.ServiceSurcharges, .ServiceSurcharges)
            ' The dry-ice values are written into the package's existing _baseDryIce. Without
            ' source dry ice, that object keeps Weight 0 and "KG".
            If obj.DryIce IsNot Nothing Then
                .DryIce.Weight = obj.DryIce.Weight
                .DryIce.WeightUnits = obj.DryIce.WeightUnits
            End If
            ' Without a source COD, the package keeps its default COD object.
            If obj.COD IsNot Nothing Then .COD = copy_COD(obj.COD)
        End With
        Return package
    End Function

    Private Function copy_CommInvoice(ByVal obj As Object) As _baseCommInvoice
        Dim invoice As New _baseCommInvoice
        With invoice
            .InvoiceNo = obj.InvoiceNo
            .TypeOfContents = obj.TypeOfContents
            .DutiesPaymentType = obj.DutiesPaymentType
            .TermsOfSale = obj.TermsOfSale
            .B13AFilingOption = obj.B13AFilingOption
            .Comments = obj.Comments
            .CurrencyType = obj.CurrencyType
            .CustomsValue = obj.CustomsValue
            .InsuranceCharge = obj.InsuranceCharge
            .FreightCharge = obj.FreightCharge
            .TaxesOrMiscCharge = obj.TaxesOrMiscCharge
            ' Commodities are appended to the new invoice's empty CommoditiesList, so
            ' CommoditiesTotalValue sums exactly the copied Item_CustomsValue amounts.
            For i As Integer = 1 To obj.CommoditiesList.Count
                Dim item As Object = obj.CommoditiesList(i)
                Dim commodity As New _baseCommodities
                commodity.Item_Code = item.Item_Code
                commodity.Item_Description = item.Item_Description
                commodity.Item_CountryOfOrigin = item.Item_CountryOfOrigin
                commodity.Item_Quantity = item.Item_Quantity
                commodity.Item_UnitsOfMeasure = item.Item_UnitsOfMeasure
                commodity.Item_UnitPrice = item.Item_UnitPrice
                commodity.Item_CustomsValue = item.Item_CustomsValue
                commodity.Item_Weight = item.Item_Weight
                commodity.Item_WeightUnits = item.Item_WeightUnits
                .CommoditiesList.Add(commodity)
            Next
        End With
        Return invoice
    End Function

End Module
