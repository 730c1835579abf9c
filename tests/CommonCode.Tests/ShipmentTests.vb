Imports CommonShip

Public Class ShipmentTests

    <Fact>
    Public Sub Convert_baseShipmentClass_CopiesAShipmentWithTwoPackages()
        ' The source shipment fills contacts, the carrier service, surcharges at shipment and
        ' package level, dry ice, two packages and a commercial invoice, so the copy is checked
        ' across nested objects.
        Dim src As New _baseShipment
        With src
            .ShipperContact.CompanyName = "RaldeVia Software Inc"
            .ShipToContact.Addr1 = "300 Example St."
            .ShipToContact.Residential = True
            .ShipToContact.ContactID = 2
            .Comments = "Test Request"
            ' VB date literals put the month first, so #1/2/2025# is January 2; the ShipDate
            ' assert below uses the same literal.
            .CarrierService = New _baseCarrierService(#1/2/2025#, "FEDEX", _Enums.FEDEX.SecondDay)
            .CarrierService.IsDomestic = True
            .CarrierService.ServiceSurcharges.Add(New _baseServiceSurcharge With {.Name = "HOLD_AT_LOCATION", .Description = "HOLD_AT_LOCATION", .IsToShow = True})
            .HoldAtLocation = New _baseContact With {.City = "Alameda"}
            ' By the asserts below, the first argument becomes Weight_LBs (6), the third Dim_Width
            ' (5) and the fifth PackagingType. The second package leaves the fifth argument out,
            ' and its sixth, 300, becomes DeclaredValue.
            Dim first As New _baseShipmentPackage(6, 4, 5, 4, "FEDEX_MEDIUM_BOX", 0)
            first.PackageID = "PACKID1"
            first.ServiceSurcharges.Add(New _baseServiceSurcharge With {.Name = "DRY_ICE"})
            first.DryIce.Weight = 1
            .Packages.Add(first)
            Dim second As New _baseShipmentPackage(3, 3, 3, 3, , 300)
            second.PackageID = "PACKID2"
            .Packages.Add(second)
            .CommInvoice = New _baseCommInvoice With {.InvoiceNo = "INV#000"}
            .CommInvoice.CommoditiesList.Add(New _baseCommodities With {.Item_CustomsValue = 10})
            .CommInvoice.CommoditiesList.Add(New _baseCommodities With {.Item_CustomsValue = 15})
        End With

        Dim dst As New _baseShipment
        Assert.True(VB62DotNet.Convert_baseShipmentClass(src, dst))

        Assert.Equal("RaldeVia Software Inc", dst.ShipperContact.CompanyName)
        Assert.Equal("300 Example St.", dst.ShipToContact.Addr1)
        Assert.True(dst.ShipToContact.Residential)
        Assert.Equal(2L, dst.ShipToContact.ContactID)
        ' Here and for the packages, NotSame checks that the conversion builds new objects rather
        ' than sharing the source's references.
        Assert.NotSame(src.ShipToContact, dst.ShipToContact)
        Assert.Equal("Alameda", dst.HoldAtLocation.City)
        Assert.Equal("Test Request", dst.Comments)
        ' FEDEX-2DY is the abbreviation expected for carrier FEDEX with the SecondDay service.
        Assert.Equal("FEDEX-2DY", dst.CarrierService.ServiceABBR)
        Assert.Equal(#1/2/2025#, dst.CarrierService.ShipDate)
        Assert.True(dst.CarrierService.IsDomestic)
        ' These collections start at index 1: ServiceSurcharges(1), Packages(1) and Packages(2)
        ' are the first and second items.
        Assert.Equal("HOLD_AT_LOCATION", dst.CarrierService.ServiceSurcharges(1).Name)
        Assert.Equal(2, dst.Packages.Count)
        Dim p1 As _baseShipmentPackage = dst.Packages(1)
        Dim p2 As _baseShipmentPackage = dst.Packages(2)
        Assert.NotSame(src.Packages(1), p1)
        Assert.Equal("PACKID1", p1.PackageID)
        Assert.Equal(6.0, p1.Weight_LBs)
        Assert.Equal(5.0, p1.Dim_Width)
        Assert.Equal("FEDEX_MEDIUM_BOX", p1.PackagingType)
        Assert.Equal("DRY_ICE", p1.ServiceSurcharges(1).Name)
        Assert.Equal(1.0, p1.DryIce.Weight)
        Assert.Equal("PACKID2", p2.PackageID)
        Assert.Equal(300D, p2.DeclaredValue)
        Assert.Equal("INV#000", dst.CommInvoice.InvoiceNo)
        ' The total comes from the two commodities added above: 10 + 15 = 25.
        Assert.Equal(25D, dst.CommInvoice.CommoditiesTotalValue)
    End Sub

End Class
