Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v12
    
    ''' <summary>
    ''' One tax line of a rated shipment leg. XmlType puts the type in the rate service's XML
    ''' namespace. XmlSerializer matches elements by that namespace, so changing it makes responses
    ''' deserialize with empty members. DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Tax
        
        ''' <summary>
        ''' An enum cannot be Nothing, so TaxTypeSpecified is what tells "not sent" from the default
        ''' member.
        ''' </summary>
        Private taxTypeField As TaxType
        
        Private taxTypeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        Public Property TaxType() As TaxType
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes TaxType only while this flag is True, and sets the flag to True
        ''' when it reads the element. TaxType is an enum, so an absent element and the enum's first
        ''' member look the same; check this flag before trusting TaxType. XmlIgnore keeps the flag
        ''' itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxTypeSpecified() As Boolean
            Get
                Return Me.taxTypeFieldSpecified
            End Get
            Set
                Me.taxTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Variable handling amounts for a leg. The four Money values are held as received. No total is
    ''' worked out here from the fixed and percent parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class VariableHandlingCharges
        
        Private variableHandlingChargeField As Money
        
        Private fixedVariableHandlingChargeField As Money
        
        Private percentVariableHandlingChargeField As Money
        
        Private totalCustomerChargeField As Money
        
        Public Property VariableHandlingCharge() As Money
            Get
                Return Me.variableHandlingChargeField
            End Get
            Set
                Me.variableHandlingChargeField = value
            End Set
        End Property
        
        Public Property FixedVariableHandlingCharge() As Money
            Get
                Return Me.fixedVariableHandlingChargeField
            End Get
            Set
                Me.fixedVariableHandlingChargeField = value
            End Set
        End Property
        
        Public Property PercentVariableHandlingCharge() As Money
            Get
                Return Me.percentVariableHandlingChargeField
            End Get
            Set
                Me.percentVariableHandlingChargeField = value
            End Set
        End Property
        
        Public Property TotalCustomerCharge() As Money
            Get
                Return Me.totalCustomerChargeField
            End Get
            Set
                Me.totalCustomerChargeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Rate results for one package. Reference members stay Nothing when the response leaves them
    ''' out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RatedPackageDetail
        
        ''' <summary>
        ''' The property returns this array itself, not a copy, so changing its items changes this
        ''' object.
        ''' </summary>
        Private trackingIdsField() As TrackingId
        
        Private groupNumberField As String
        
        Private effectiveNetDiscountField As Money
        
        Private adjustedCodCollectionAmountField As Money
        
        Private oversizeClassField As OversizeClassType
        
        Private oversizeClassFieldSpecified As Boolean
        
        Private packageRateDetailField As PackageRateDetail
        
        ''' <summary>
        ''' XmlElement on an array gives repeated TrackingIds elements with no wrapper element. A
        ''' Nothing or empty array writes nothing. On reading, the array stays Nothing when no such
        ''' element is present, so check for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>  _
        Public Property TrackingIds() As TrackingId()
            Get
                Return Me.trackingIdsField
            End Get
            Set
                Me.trackingIdsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String so large values are not cut to a fixed-size integer. The schema type is
        ''' xsd:nonNegativeInteger, so the text should be plain decimal digits, for example "3". A
        ''' sign, a decimal point or other text does not fit the schema.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupNumber() As String
            Get
                Return Me.groupNumberField
            End Get
            Set
                Me.groupNumberField = value
            End Set
        End Property
        
        Public Property EffectiveNetDiscount() As Money
            Get
                Return Me.effectiveNetDiscountField
            End Get
            Set
                Me.effectiveNetDiscountField = value
            End Set
        End Property
        
        Public Property AdjustedCodCollectionAmount() As Money
            Get
                Return Me.adjustedCodCollectionAmountField
            End Get
            Set
                Me.adjustedCodCollectionAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' OversizeClass is an enum, so read OversizeClassSpecified before using it.
        ''' </summary>
        Public Property OversizeClass() As OversizeClassType
            Get
                Return Me.oversizeClassField
            End Get
            Set
                Me.oversizeClassField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OversizeClassSpecified() As Boolean
            Get
                Return Me.oversizeClassFieldSpecified
            End Get
            Set
                Me.oversizeClassFieldSpecified = value
            End Set
        End Property
        
        Public Property PackageRateDetail() As PackageRateDetail
            Get
                Return Me.packageRateDetailField
            End Get
            Set
                Me.packageRateDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One tracking number together with its type and form id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class TrackingId
        
        Private trackingIdTypeField As TrackingIdType
        
        Private trackingIdTypeFieldSpecified As Boolean
        
        Private formIdField As String
        
        Private trackingNumberField As String
        
        ''' <summary>
        ''' An enum whose default member is also what an absent element gives.
        ''' TrackingIdTypeSpecified tells the two apart.
        ''' </summary>
        Public Property TrackingIdType() As TrackingIdType
            Get
                Return Me.trackingIdTypeField
            End Get
            Set
                Me.trackingIdTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TrackingIdTypeSpecified() As Boolean
            Get
                Return Me.trackingIdTypeFieldSpecified
            End Get
            Set
                Me.trackingIdTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property FormId() As String
            Get
                Return Me.formIdField
            End Get
            Set
                Me.formIdField = value
            End Set
        End Property
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One tax or duty line with its taxable value, formula and amount. TaxType and EffectiveDate
    ''' are value types, so each has its own Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class EdtTaxDetail
        
        Private taxTypeField As EdtTaxType
        
        Private taxTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Absent from the XML, this stays at Date's default value. EffectiveDateSpecified is the
        ''' only sign that a date was sent.
        ''' </summary>
        Private effectiveDateField As Date
        
        Private effectiveDateFieldSpecified As Boolean
        
        Private nameField As String
        
        Private taxableValueField As Money
        
        Private descriptionField As String
        
        Private formulaField As String
        
        Private amountField As Money
        
        Public Property TaxType() As EdtTaxType
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxTypeSpecified() As Boolean
            Get
                Return Me.taxTypeFieldSpecified
            End Get
            Set
                Me.taxTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day; any time of day set on the value is
        ''' dropped when serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property TaxableValue() As Money
            Get
                Return Me.taxableValueField
            End Get
            Set
                Me.taxableValueField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Formula is plain text as sent. It is never evaluated here.
        ''' </summary>
        Public Property Formula() As String
            Get
                Return Me.formulaField
            End Get
            Set
                Me.formulaField = value
            End Set
        End Property
        
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Taxes and duties for one harmonized code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class EdtCommodityTax
        
        Private harmonizedCodeField As String
        
        Private taxesField() As EdtTaxDetail
        
        Public Property HarmonizedCode() As String
            Get
                Return Me.harmonizedCodeField
            End Get
            Set
                Me.harmonizedCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated Taxes elements with no wrapper element. Stays Nothing when none are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As EdtTaxDetail()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A code and description pair attached to a freight rate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightRateNotation
        
        Private codeField As String
        
        Private descriptionField As String
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One base charge line of a freight rate. FreightClass and RatedAsClass share an enum type but
    ''' each has its own Specified flag. Setting one does not affect the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightBaseCharge
        
        Private freightClassField As FreightClassType
        
        Private freightClassFieldSpecified As Boolean
        
        Private ratedAsClassField As FreightClassType
        
        Private ratedAsClassFieldSpecified As Boolean
        
        Private nmfcCodeField As String
        
        Private descriptionField As String
        
        Private weightField As Weight
        
        Private chargeRateField As Money
        
        Private chargeBasisField As FreightChargeBasisType
        
        Private chargeBasisFieldSpecified As Boolean
        
        Private extendedAmountField As Money
        
        ''' <summary>
        ''' Written only when FreightClassSpecified is True.
        ''' </summary>
        Public Property FreightClass() As FreightClassType
            Get
                Return Me.freightClassField
            End Get
            Set
                Me.freightClassField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightClassSpecified() As Boolean
            Get
                Return Me.freightClassFieldSpecified
            End Get
            Set
                Me.freightClassFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when RatedAsClassSpecified is True, even when it equals FreightClass.
        ''' </summary>
        Public Property RatedAsClass() As FreightClassType
            Get
                Return Me.ratedAsClassField
            End Get
            Set
                Me.ratedAsClassField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedAsClassSpecified() As Boolean
            Get
                Return Me.ratedAsClassFieldSpecified
            End Get
            Set
                Me.ratedAsClassFieldSpecified = value
            End Set
        End Property
        
        Public Property NmfcCode() As String
            Get
                Return Me.nmfcCodeField
            End Get
            Set
                Me.nmfcCodeField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        Public Property ChargeRate() As Money
            Get
                Return Me.chargeRateField
            End Get
            Set
                Me.chargeRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChargeBasis is an enum. Read ChargeBasisSpecified before using it.
        ''' </summary>
        Public Property ChargeBasis() As FreightChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set
                Me.chargeBasisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisSpecified() As Boolean
            Get
                Return Me.chargeBasisFieldSpecified
            End Get
            Set
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as received. It is not computed here from Weight and ChargeRate.
        ''' </summary>
        Public Property ExtendedAmount() As Money
            Get
                Return Me.extendedAmountField
            End Get
            Set
                Me.extendedAmountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Freight quote details. QuoteType and BaseChargeCalculation are enums and each has its own
    ''' Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightRateDetail
        
        Private quoteNumberField As String
        
        Private quoteTypeField As FreightRateQuoteType
        
        Private quoteTypeFieldSpecified As Boolean
        
        Private baseChargeCalculationField As FreightBaseChargeCalculationType
        
        Private baseChargeCalculationFieldSpecified As Boolean
        
        Private baseChargesField() As FreightBaseCharge
        
        Private notationsField() As FreightRateNotation
        
        Public Property QuoteNumber() As String
            Get
                Return Me.quoteNumberField
            End Get
            Set
                Me.quoteNumberField = value
            End Set
        End Property
        
        Public Property QuoteType() As FreightRateQuoteType
            Get
                Return Me.quoteTypeField
            End Get
            Set
                Me.quoteTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuoteTypeSpecified() As Boolean
            Get
                Return Me.quoteTypeFieldSpecified
            End Get
            Set
                Me.quoteTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property BaseChargeCalculation() As FreightBaseChargeCalculationType
            Get
                Return Me.baseChargeCalculationField
            End Get
            Set
                Me.baseChargeCalculationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BaseChargeCalculationSpecified() As Boolean
            Get
                Return Me.baseChargeCalculationFieldSpecified
            End Get
            Set
                Me.baseChargeCalculationFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated BaseCharges elements. Order follows the XML, and the array stays Nothing when
        ''' none are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BaseCharges")>  _
        Public Property BaseCharges() As FreightBaseCharge()
            Get
                Return Me.baseChargesField
            End Get
            Set
                Me.baseChargesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated Notations elements. Stays Nothing when none are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Notations")>  _
        Public Property Notations() As FreightRateNotation()
            Get
                Return Me.notationsField
            End Get
            Set
                Me.notationsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Rate figures for one leg of a shipment. Every total is a separate Money value held as
    ''' received. Nothing here sums or cross-checks them, so changing Surcharges or Taxes does not
    ''' update TotalSurcharges, TotalTaxes or TotalNetCharge.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShipmentLegRateDetail
        
        Private legDescriptionField As String
        
        ''' <summary>
        ''' Address is a class, so no Specified flag is needed. The value is Nothing when the
        ''' element is absent. LegOriginLocationId is a separate element and may be present without
        ''' it.
        ''' </summary>
        Private legOriginField As [Address]
        
        Private legOriginLocationIdField As String
        
        ''' <summary>
        ''' Same rule as LegOrigin: Nothing when absent, and independent of
        ''' LegDestinationLocationId.
        ''' </summary>
        Private legDestinationField As [Address]
        
        Private legDestinationLocationIdField As String
        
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
        
        ''' <summary>
        ''' Nothing when the leg carries no exchange rate.
        ''' </summary>
        Private currencyExchangeRateField As CurrencyExchangeRate
        
        ''' <summary>
        ''' Repeated SpecialRatingApplied elements. Stays Nothing when none are present.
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
        
        Public Property LegOrigin() As [Address]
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
        
        Public Property LegDestination() As [Address]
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
        
        ''' <summary>
        ''' RateType, PricingCode, RatedWeightMethod, MinimumChargeType and DimDivisorType are all
        ''' enums. Each is written only when its Specified flag is True.
        ''' </summary>
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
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
        ''' Schema type xsd:nonNegativeInteger, held as text. For example "139" should stay digits
        ''' only. Convert it to a number before doing any arithmetic with it.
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
        
        ''' <summary>
        ''' Decimal is a value type, so 0 is also what an absent element gives. Read
        ''' FuelSurchargePercentSpecified before treating 0 as a real percentage.
        ''' </summary>
        Public Property FuelSurchargePercent() As Decimal
            Get
                Return Me.fuelSurchargePercentField
            End Get
            Set
                Me.fuelSurchargePercentField = value
            End Set
        End Property
        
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
        ''' Weight members are objects and are Nothing when absent. Billing weight and dim weight
        ''' are separate values, and neither is derived from the other here.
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
        ''' Repeated FreightDiscounts elements. Stays Nothing when none are present.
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
        
        ''' <summary>
        ''' Repeated Rebates elements. Stays Nothing when none are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated Surcharges elements. Stays Nothing when none are present, which is not the same
        ''' as an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This element is also named "Taxes" in EdtCommodityTax, where it holds EdtTaxDetail
        ''' items. XmlSerializer resolves an element name within its containing type, so the two do
        ''' not clash. Here each item is a Tax.
        ''' </summary>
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
        ''' Each item groups the duty and tax details for one harmonized code. An empty list and no
        ''' list at all are both written as no elements.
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
        
        ''' <summary>
        ''' This and TotalVariableHandlingCharges share a type but are separate elements. Nothing
        ''' links them, so each must be read or set on its own.
        ''' </summary>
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
    
    ''' <summary>
    ''' Postal address used for leg origin and destination. Every string member is Nothing when its
    ''' element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class [Address]
        
        Private streetLinesField() As String
        
        Private cityField As String
        
        Private stateOrProvinceCodeField As String
        
        Private postalCodeField As String
        
        Private urbanizationCodeField As String
        
        Private countryCodeField As String
        
        Private countryNameField As String
        
        Private residentialField As Boolean
        
        Private residentialFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each street line is its own StreetLines element, written in array order with no wrapper
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StreetLines")>  _
        Public Property StreetLines() As String()
            Get
                Return Me.streetLinesField
            End Get
            Set
                Me.streetLinesField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
            End Set
        End Property
        
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        Public Property UrbanizationCode() As String
            Get
                Return Me.urbanizationCodeField
            End Get
            Set
                Me.urbanizationCodeField = value
            End Set
        End Property
        
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean with a Specified flag, so it has three states in the XML: True, False, or
        ''' absent.
        ''' </summary>
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set
                Me.residentialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Residential = False means either "not residential" or "not sent"; only this flag tells
        ''' them apart. On a request, setting Residential = True without setting this flag to True
        ''' leaves the element out, so the service never sees it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResidentialSpecified() As Boolean
            Get
                Return Me.residentialFieldSpecified
            End Get
            Set
                Me.residentialFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Currency conversion for a leg. FromCurrency and IntoCurrency are plain strings as sent. Rate
    ''' is a Decimal, with RateSpecified marking whether it was sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CurrencyExchangeRate
        
        Private fromCurrencyField As String
        
        Private intoCurrencyField As String
        
        Private rateField As Decimal
        
        Private rateFieldSpecified As Boolean
        
        Public Property FromCurrency() As String
            Get
                Return Me.fromCurrencyField
            End Get
            Set
                Me.fromCurrencyField = value
            End Set
        End Property
        
        Public Property IntoCurrency() As String
            Get
                Return Me.intoCurrencyField
            End Get
            Set
                Me.intoCurrencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads as 0 when the response sends no rate. Use RateSpecified before dividing by it or
        ''' multiplying by it.
        ''' </summary>
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as the other Specified flags: False means Rate is left out when sending and
        ''' was absent when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateSpecified() As Boolean
            Get
                Return Me.rateFieldSpecified
            End Get
            Set
                Me.rateFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
