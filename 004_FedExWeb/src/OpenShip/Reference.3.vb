Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip
    
    ''' <summary>
    ''' Holds the rate detail for a whole shipment. XmlSerializer maps each public read/write
    ''' property to a child element in the namespace named on XmlType. If that string stops matching
    ''' the one the service uses, incoming elements no longer bind, and every property keeps its
    ''' default without any error. Serializable lets instances pass through the runtime's binary
    ''' formatters as well. DebuggerStepThrough makes the debugger step over the plain accessors
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentRateDetail
        
        ''' <summary>
        ''' Enums and Decimal are value types and can never be Nothing, so each one is paired with a
        ''' Boolean ...Specified field. On reading, XmlSerializer sets the flag to True only when
        ''' the element is present. On writing, it emits the element only when the flag is True.
        ''' </summary>
        Private rateTypeField As ReturnedRateType
        
        ''' <summary>
        ''' When False, RateType was absent and rateTypeField holds the enum's zero value, which
        ''' must not be taken as a rate type the service returned.
        ''' </summary>
        Private rateTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Members of a reference type need no flag. Nothing means the element was absent, and a
        ''' member left at Nothing is omitted when the object is written.
        ''' </summary>
        Private rateScaleField As String
        
        Private rateZoneField As String
        
        Private pricingCodeField As PricingCodeType
        
        Private pricingCodeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        Private currencyExchangeRateField As CurrencyExchangeRate
        
        ''' <summary>
        ''' The array fields are never allocated in this class, so every array property can return
        ''' Nothing. Check for Nothing before looping.
        ''' </summary>
        Private specialRatingAppliedField() As SpecialRatingAppliedType
        
        Private dimDivisorField As String
        
        Private dimDivisorTypeField As RateDimensionalDivisorType
        
        Private dimDivisorTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A percentage kept as Decimal stays exact, so 12.5 is stored as 12.5 rather than a binary
        ''' approximation.
        ''' </summary>
        Private fuelSurchargePercentField As Decimal
        
        Private fuelSurchargePercentFieldSpecified As Boolean
        
        Private totalBillingWeightField As Weight
        
        Private totalDimWeightField As Weight
        
        Private totalBaseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private totalNetFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private totalNetFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private totalNetChargeField As Money
        
        Private totalRebatesField As Money
        
        Private totalDutiesAndTaxesField As Money
        
        Private totalNetChargeWithDutiesAndTaxesField As Money
        
        ''' <summary>
        ''' Only the shipment-level type has a list of legs. ShipmentLegRateDetail has no such
        ''' member, so legs never nest more than one level deep.
        ''' </summary>
        Private shipmentLegRateDetailsField() As ShipmentLegRateDetail
        
        Private freightRateDetailField As FreightRateDetail
        
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private dutiesAndTaxesField() As EdtCommodityTax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
        ''' <summary>
        ''' This member is typed VariableHandlingCharges, not Money, like the member above it.
        ''' </summary>
        Private totalVariableHandlingChargesField As VariableHandlingCharges
        
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with RateType
        ''' only through the name plus the Specified suffix. If either is renamed, the pairing is
        ''' lost and the value is always written, including its zero default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property RateScale() As String
            Get
                Return Me.rateScaleField
            End Get
            Set
                Me.rateScaleField = value
            End Set
        End Property
        
        Public Property RateZone() As String
            Get
                Return Me.rateZoneField
            End Get
            Set
                Me.rateZoneField = value
            End Set
        End Property
        
        Public Property PricingCode() As PricingCodeType
            Get
                Return Me.pricingCodeField
            End Get
            Set
                Me.pricingCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When building an object to send, set PricingCodeSpecified to True along with
        ''' PricingCode, or the value is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PricingCodeSpecified() As Boolean
            Get
                Return Me.pricingCodeFieldSpecified
            End Get
            Set
                Me.pricingCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test this flag before relying on RatedWeightMethod. When it is False, the enum holds its
        ''' zero value and nothing was received.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' MinimumChargeType means something only when this flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the response carries no exchange rate. Guard against that before reading
        ''' Rate or the currency codes.
        ''' </summary>
        Public Property CurrencyExchangeRate() As CurrencyExchangeRate
            Get
                Return Me.currencyExchangeRateField
            End Get
            Set
                Me.currencyExchangeRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each item as its own SpecialRatingApplied element with no
        ''' wrapping element. An empty array and Nothing both produce no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecialRatingApplied")>  _
        Public Property SpecialRatingApplied() As SpecialRatingAppliedType()
            Get
                Return Me.specialRatingAppliedField
            End Get
            Set
                Me.specialRatingAppliedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is kept as text rather than an integer because the schema type nonNegativeInteger
        ''' has no upper bound. Parse it before doing arithmetic, and expect Nothing when it is
        ''' absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DimDivisor() As String
            Get
                Return Me.dimDivisorField
            End Get
            Set
                Me.dimDivisorField = value
            End Set
        End Property
        
        Public Property DimDivisorType() As RateDimensionalDivisorType
            Get
                Return Me.dimDivisorTypeField
            End Get
            Set
                Me.dimDivisorTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag covers DimDivisorType only. DimDivisor is a String and shows it is absent by
        ''' being Nothing, so the two are checked separately.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DimDivisorTypeSpecified() As Boolean
            Get
                Return Me.dimDivisorTypeFieldSpecified
            End Get
            Set
                Me.dimDivisorTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property FuelSurchargePercent() As Decimal
            Get
                Return Me.fuelSurchargePercentField
            End Get
            Set
                Me.fuelSurchargePercentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With FuelSurchargePercent at 0, a False flag means no percent was sent, while True means
        ''' the service reported zero percent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FuelSurchargePercentSpecified() As Boolean
            Get
                Return Me.fuelSurchargePercentFieldSpecified
            End Get
            Set
                Me.fuelSurchargePercentFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Weight and Money members are Nothing when absent. Dereference them only after a null
        ''' check.
        ''' </summary>
        Public Property TotalBillingWeight() As Weight
            Get
                Return Me.totalBillingWeightField
            End Get
            Set
                Me.totalBillingWeightField = value
            End Set
        End Property
        
        Public Property TotalDimWeight() As Weight
            Get
                Return Me.totalDimWeightField
            End Get
            Set
                Me.totalDimWeightField = value
            End Set
        End Property
        
        Public Property TotalBaseCharge() As Money
            Get
                Return Me.totalBaseChargeField
            End Get
            Set
                Me.totalBaseChargeField = value
            End Set
        End Property
        
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        Public Property TotalNetFreight() As Money
            Get
                Return Me.totalNetFreightField
            End Get
            Set
                Me.totalNetFreightField = value
            End Set
        End Property
        
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        Public Property TotalNetFedExCharge() As Money
            Get
                Return Me.totalNetFedExChargeField
            End Get
            Set
                Me.totalNetFedExChargeField = value
            End Set
        End Property
        
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetCharge() As Money
            Get
                Return Me.totalNetChargeField
            End Get
            Set
                Me.totalNetChargeField = value
            End Set
        End Property
        
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        Public Property TotalDutiesAndTaxes() As Money
            Get
                Return Me.totalDutiesAndTaxesField
            End Get
            Set
                Me.totalDutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetChargeWithDutiesAndTaxes() As Money
            Get
                Return Me.totalNetChargeWithDutiesAndTaxesField
            End Get
            Set
                Me.totalNetChargeWithDutiesAndTaxesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each leg arrives as a separate ShipmentLegRateDetails element directly under this one.
        ''' The array keeps the order in which the elements appeared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentLegRateDetails")>  _
        Public Property ShipmentLegRateDetails() As ShipmentLegRateDetail()
            Get
                Return Me.shipmentLegRateDetailsField
            End Get
            Set
                Me.shipmentLegRateDetailsField = value
            End Set
        End Property
        
        Public Property FreightRateDetail() As FreightRateDetail
            Get
                Return Me.freightRateDetailField
            End Get
            Set
                Me.freightRateDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FreightDiscounts, Rebates, Surcharges, Taxes and DutiesAndTaxes follow the same
        ''' flat-array rule as SpecialRatingApplied, and each can be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item groups tax details under one harmonized code. Taxes above holds flat Tax items
        ''' instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DutiesAndTaxes")>  _
        Public Property DutiesAndTaxes() As EdtCommodityTax()
            Get
                Return Me.dutiesAndTaxesField
            End Get
            Set
                Me.dutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same type as VariableHandlingCharges above, so both members are null-checked the same
        ''' way.
        ''' </summary>
        Public Property TotalVariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.totalVariableHandlingChargesField
            End Get
            Set
                Me.totalVariableHandlingChargesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the rate detail for one leg of the shipment. It repeats the shipment-level members,
    ''' adds a description, origin and destination, and has no list of legs. It is a separate type
    ''' from ShipmentRateDetail, so one cannot be assigned to the other and values have to be copied
    ''' member by member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentLegRateDetail
        
        ''' <summary>
        ''' Description and location ids are plain strings that are Nothing when the service omits
        ''' them.
        ''' </summary>
        Private legDescriptionField As String
        
        ''' <summary>
        ''' LegOrigin and LegOriginLocationId are independent members, and either can be Nothing
        ''' while the other is set.
        ''' </summary>
        Private legOriginField As Address
        
        Private legOriginLocationIdField As String
        
        Private legDestinationField As Address
        
        Private legDestinationLocationIdField As String
        
        ''' <summary>
        ''' As at shipment level, each enum and Decimal member has a Specified flag. Only that flag
        ''' shows whether the value was actually received.
        ''' </summary>
        Private rateTypeField As ReturnedRateType
        
        Private rateTypeFieldSpecified As Boolean
        
        Private rateScaleField As String
        
        Private rateZoneField As String
        
        Private pricingCodeField As PricingCodeType
        
        Private pricingCodeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        Private currencyExchangeRateField As CurrencyExchangeRate
        
        ''' <summary>
        ''' Can be Nothing, and an empty array writes no elements.
        ''' </summary>
        Private specialRatingAppliedField() As SpecialRatingAppliedType
        
        Private dimDivisorField As String
        
        Private dimDivisorTypeField As RateDimensionalDivisorType
        
        Private dimDivisorTypeFieldSpecified As Boolean
        
        Private fuelSurchargePercentField As Decimal
        
        Private fuelSurchargePercentFieldSpecified As Boolean
        
        Private totalBillingWeightField As Weight
        
        Private totalDimWeightField As Weight
        
        Private totalBaseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private totalNetFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private totalNetFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private totalNetChargeField As Money
        
        Private totalRebatesField As Money
        
        Private totalDutiesAndTaxesField As Money
        
        Private totalNetChargeWithDutiesAndTaxesField As Money
        
        Private freightRateDetailField As FreightRateDetail
        
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private dutiesAndTaxesField() As EdtCommodityTax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
        Private totalVariableHandlingChargesField As VariableHandlingCharges
        
        Public Property LegDescription() As String
            Get
                Return Me.legDescriptionField
            End Get
            Set
                Me.legDescriptionField = value
            End Set
        End Property
        
        Public Property LegOrigin() As Address
            Get
                Return Me.legOriginField
            End Get
            Set
                Me.legOriginField = value
            End Set
        End Property
        
        Public Property LegOriginLocationId() As String
            Get
                Return Me.legOriginLocationIdField
            End Get
            Set
                Me.legOriginLocationIdField = value
            End Set
        End Property
        
        Public Property LegDestination() As Address
            Get
                Return Me.legDestinationField
            End Get
            Set
                Me.legDestinationField = value
            End Set
        End Property
        
        Public Property LegDestinationLocationId() As String
            Get
                Return Me.legDestinationLocationIdField
            End Get
            Set
                Me.legDestinationLocationIdField = value
            End Set
        End Property
        
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, and the serializer finds it by name, so keep
        ''' it named after RateType.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property RateScale() As String
            Get
                Return Me.rateScaleField
            End Get
            Set
                Me.rateScaleField = value
            End Set
        End Property
        
        Public Property RateZone() As String
            Get
                Return Me.rateZoneField
            End Get
            Set
                Me.rateZoneField = value
            End Set
        End Property
        
        Public Property PricingCode() As PricingCodeType
            Get
                Return Me.pricingCodeField
            End Get
            Set
                Me.pricingCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PricingCodeSpecified() As Boolean
            Get
                Return Me.pricingCodeFieldSpecified
            End Get
            Set
                Me.pricingCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property CurrencyExchangeRate() As CurrencyExchangeRate
            Get
                Return Me.currencyExchangeRateField
            End Get
            Set
                Me.currencyExchangeRateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SpecialRatingApplied")>  _
        Public Property SpecialRatingApplied() As SpecialRatingAppliedType()
            Get
                Return Me.specialRatingAppliedField
            End Get
            Set
                Me.specialRatingAppliedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is text for the same reason as the shipment-level DimDivisor, since the schema
        ''' integer type is unbounded.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DimDivisor() As String
            Get
                Return Me.dimDivisorField
            End Get
            Set
                Me.dimDivisorField = value
            End Set
        End Property
        
        Public Property DimDivisorType() As RateDimensionalDivisorType
            Get
                Return Me.dimDivisorTypeField
            End Get
            Set
                Me.dimDivisorTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DimDivisorTypeSpecified() As Boolean
            Get
                Return Me.dimDivisorTypeFieldSpecified
            End Get
            Set
                Me.dimDivisorTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property FuelSurchargePercent() As Decimal
            Get
                Return Me.fuelSurchargePercentField
            End Get
            Set
                Me.fuelSurchargePercentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this flag before treating FuelSurchargePercent 0 as a real zero for this leg.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FuelSurchargePercentSpecified() As Boolean
            Get
                Return Me.fuelSurchargePercentFieldSpecified
            End Get
            Set
                Me.fuelSurchargePercentFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' These totals apply to this leg only. Each can be Nothing.
        ''' </summary>
        Public Property TotalBillingWeight() As Weight
            Get
                Return Me.totalBillingWeightField
            End Get
            Set
                Me.totalBillingWeightField = value
            End Set
        End Property
        
        Public Property TotalDimWeight() As Weight
            Get
                Return Me.totalDimWeightField
            End Get
            Set
                Me.totalDimWeightField = value
            End Set
        End Property
        
        Public Property TotalBaseCharge() As Money
            Get
                Return Me.totalBaseChargeField
            End Get
            Set
                Me.totalBaseChargeField = value
            End Set
        End Property
        
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        Public Property TotalNetFreight() As Money
            Get
                Return Me.totalNetFreightField
            End Get
            Set
                Me.totalNetFreightField = value
            End Set
        End Property
        
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        Public Property TotalNetFedExCharge() As Money
            Get
                Return Me.totalNetFedExChargeField
            End Get
            Set
                Me.totalNetFedExChargeField = value
            End Set
        End Property
        
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetCharge() As Money
            Get
                Return Me.totalNetChargeField
            End Get
            Set
                Me.totalNetChargeField = value
            End Set
        End Property
        
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        Public Property TotalDutiesAndTaxes() As Money
            Get
                Return Me.totalDutiesAndTaxesField
            End Get
            Set
                Me.totalDutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetChargeWithDutiesAndTaxes() As Money
            Get
                Return Me.totalNetChargeWithDutiesAndTaxesField
            End Get
            Set
                Me.totalNetChargeWithDutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property FreightRateDetail() As FreightRateDetail
            Get
                Return Me.freightRateDetailField
            End Get
            Set
                Me.freightRateDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The charge arrays are flat repeated elements, and each can be Nothing when the leg has
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DutiesAndTaxes")>  _
        Public Property DutiesAndTaxes() As EdtCommodityTax()
            Get
                Return Me.dutiesAndTaxesField
            End Get
            Set
                Me.dutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
        
        Public Property TotalVariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.totalVariableHandlingChargesField
            End Get
            Set
                Me.totalVariableHandlingChargesField = value
            End Set
        End Property
    End Class
    
End Namespace
