''' <summary>
''' One shipment as the carrier parts receive it. Packages is a 1-based Collection of
''' _baseShipmentPackage; CommInvoice and HoldAtLocation stay Nothing unless a caller sets them.
''' </summary>
Public Class _baseShipment
    Public ShipperContact As New _baseContact
    Public ShipFromContact As New _baseContact
    Public ShipToContact As New _baseContact
    Public HoldAtLocation As _baseContact = Nothing
    Public CarrierService As New _baseCarrierService(Date.Now, String.Empty, String.Empty)
    Public Packages As New Collection
    Public CommInvoice As _baseCommInvoice = Nothing
    ''' <summary>"PREFERRED" asks for preferred rates; anything else gives list rates.</summary>
    Public RateRequestType As String = String.Empty
    Public Comments As String = String.Empty
    Public TrackingNo As String = String.Empty
    Public IsDocumentsOnly As Boolean
End Class

''' <summary>
''' The carrier and service chosen for a shipment, with its shipment-level surcharges
''' (1-based Collection of _baseServiceSurcharge).
''' </summary>
Public Class _baseCarrierService
    Public Carrier As String
    ''' <summary>The service code, e.g. "FEDEX-2DY" or "USPS-PRI" (_Enums.FEDEX for FedEx).</summary>
    Public ServiceABBR As String
    Public ShipDate As Date
    Public DeliveryDate As Date
    Public IsDomestic As Boolean
    Public ServiceSurcharges As New Collection
    Public ServiceSurchargeCOD As New _baseServiceSurchargeCOD

    Public Sub New(ByVal shipDate As Date, ByVal carrier As String, ByVal serviceABBR As String)
        Me.ShipDate = shipDate
        Me.Carrier = carrier
        Me.ServiceABBR = serviceABBR
    End Sub
End Class

''' <summary>
''' One package. Weight is in Weight_Units ("LBS"/"LB" or "KG"), dimensions in Dim_Units ("IN" or
''' "CM"). ServiceSurcharges is a 1-based Collection of _baseServiceSurcharge.
''' </summary>
Public Class _baseShipmentPackage
    Public PackageID As String = String.Empty
    Public SequenceNo As Integer
    Public TrackingNo As String = String.Empty
    Public PackagingType As String = "Other"
    Public Weight_LBs As Double
    Public Weight_Units As String = "LBS"
    Public Dim_Length As Double
    Public Dim_Width As Double
    Public Dim_Height As Double
    Public Dim_Units As String = "IN"
    Public DeclaredValue As Decimal
    Public Currency_Type As String = "USD"
    Public DeliveryConfirmation As String = String.Empty
    Public IsLetter As Boolean
    Public ServiceSurcharges As New Collection
    Public DryIce As New _baseDryIce
    Public COD As New _baseServiceSurchargeCOD

    Public Sub New()
    End Sub

    Public Sub New(ByVal weight As Double, ByVal length As Double, ByVal width As Double, ByVal height As Double, _
                   Optional ByVal packagingType As String = "Other", Optional ByVal declaredValue As Decimal = 0)
        Me.Weight_LBs = weight
        Me.Dim_Length = length
        Me.Dim_Width = width
        Me.Dim_Height = height
        Me.PackagingType = packagingType
        Me.DeclaredValue = declaredValue
    End Sub
End Class

''' <summary>
''' A special service asked for: Name picks the service, Description its option; only entries
''' with IsToShow are sent.
''' </summary>
Public Class _baseServiceSurcharge
    Public Name As String = String.Empty
    Public Description As String = String.Empty
    Public IsToShow As Boolean
End Class

''' <summary>Collect-on-delivery details of a shipment or package.</summary>
Public Class _baseServiceSurchargeCOD
    Public Amount As Decimal
    Public CurrencyType As String = "USD"
    Public PaymentType As CODReturnPaymentType = CODReturnPaymentType.ANY_CHECK
    Public ChargeType As CODChargeType = CODChargeType.COD_SURCHARGE
    ''' <summary>When set, transportation charges are added to the COD amount.</summary>
    Public AddCOD2Total As Boolean
End Class

''' <summary>How a COD amount may be paid.</summary>
Public Enum CODReturnPaymentType
    ANY_CHECK
    CASH
    COMPANY_CHECK
    GUARANTEED_FUNDS
    PERSONAL_CHECK
End Enum

''' <summary>Which charges a COD amount is based on when AddCOD2Total is set.</summary>
Public Enum CODChargeType
    COD_SURCHARGE
    NET_CHARGE
    NET_FREIGHT
    TOTAL_CUSTOMER_CHARGE
End Enum

''' <summary>Dry ice in a package; WeightUnits "KG" or "LB".</summary>
Public Class _baseDryIce
    Public Weight As Double
    Public WeightUnits As String = "KG"
End Class

''' <summary>
''' The commercial invoice of an international shipment. CommoditiesList is a 1-based Collection
''' of _baseCommodities.
''' </summary>
Public Class _baseCommInvoice
    Public InvoiceNo As String = String.Empty
    Public TypeOfContents As String = String.Empty
    Public DutiesPaymentType As String = String.Empty
    Public TermsOfSale As String = String.Empty
    Public B13AFilingOption As String = String.Empty
    Public Comments As String = String.Empty
    Public CurrencyType As String = "USD"
    Public CustomsValue As Decimal
    Public InsuranceCharge As Decimal
    Public FreightCharge As Decimal
    Public TaxesOrMiscCharge As Decimal
    Public CommoditiesList As New Collection

    ''' <summary>The sum of the commodities' Item_CustomsValue.</summary>
    Public ReadOnly Property CommoditiesTotalValue As Decimal
        Get
            Dim total As Decimal = 0
            For i As Integer = 1 To CommoditiesList.Count
                total += CType(CommoditiesList(i), _baseCommodities).Item_CustomsValue
            Next
            Return total
        End Get
    End Property
End Class

''' <summary>One invoice line; Item_CustomsValue is the value of the whole line.</summary>
Public Class _baseCommodities
    Public Item_Code As String = String.Empty
    Public Item_Description As String = String.Empty
    Public Item_CountryOfOrigin As String = String.Empty
    Public Item_Quantity As Long
    Public Item_UnitsOfMeasure As String = String.Empty
    Public Item_UnitPrice As Decimal
    Public Item_CustomsValue As Decimal
    Public Item_Weight As Double
    Public Item_WeightUnits As String = "LBS"
End Class
