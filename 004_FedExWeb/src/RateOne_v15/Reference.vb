Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System
Imports System.Diagnostics

Namespace RateOne_v15
    
    ''' <summary>
    ''' Data contract that XmlSerializer maps to and from the rate service's XML. The XmlType
    ''' namespace must match the namespace the service uses for these elements. With a different
    ''' value, incoming elements are not matched and the properties stay at their defaults.
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code")
    ''' opens the file in the code editor instead of a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class VariableHandlingCharges
        
        ''' <summary>
        ''' Property names become element names on the wire, so renaming a property changes the XML.
        ''' The serializer writes elements in member declaration order, so reordering properties
        ''' changes the element order the service receives.
        ''' </summary>
        Private variableHandlingChargeField As Money
        
        Private fixedVariableHandlingChargeField As Money
        
        Private percentVariableHandlingChargeField As Money
        
        Private totalCustomerChargeField As Money
        
        ''' <summary>
        ''' XmlSerializer needs this public parameterless constructor to create the object while
        ''' reading. Removing it or making it non-public stops deserialization of this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property VariableHandlingCharge() As Money
            Get
                ' A Money left as Nothing is left out of the output. Any of these four charges can
                ' be Nothing after reading a message that omits it, so check before use.
                Return Me.variableHandlingChargeField
            End Get
            Set(ByVal value As Money)
                Me.variableHandlingChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FixedVariableHandlingCharge() As Money
            Get
                Return Me.fixedVariableHandlingChargeField
            End Get
            Set(ByVal value As Money)
                Me.fixedVariableHandlingChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PercentVariableHandlingCharge() As Money
            Get
                Return Me.percentVariableHandlingChargeField
            End Get
            Set(ByVal value As Money)
                Me.percentVariableHandlingChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalCustomerCharge() As Money
            Get
                Return Me.totalCustomerChargeField
            End Get
            Set(ByVal value As Money)
                Me.totalCustomerChargeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RatedPackageDetail
        
        ''' <summary>
        ''' Flat array: each item is written as its own repeated TrackingIds element under the
        ''' parent, with no wrapping list element. Nothing and a zero-length array both produce no
        ''' elements, so the two cannot be told apart after a round trip.
        ''' </summary>
        Private trackingIdsField() As TrackingId
        
        ''' <summary>
        ''' Kept as a String because the schema type nonNegativeInteger has no upper bound. This
        ''' class does not check that the text is a non-negative whole number, so whatever is
        ''' assigned is written.
        ''' </summary>
        Private groupNumberField As String
        
        Private effectiveNetDiscountField As Money
        
        Private adjustedCodCollectionAmountField As Money
        
        ''' <summary>
        ''' An enum is a value type and cannot be Nothing, so presence is tracked separately in
        ''' oversizeClassFieldSpecified.
        ''' </summary>
        Private oversizeClassField As OversizeClassType
        
        ''' <summary>
        ''' The serializer writes OversizeClass only while this flag is True, and sets the flag to
        ''' True on read when the element appears. Setting OversizeClass alone sends nothing.
        ''' </summary>
        Private oversizeClassFieldSpecified As Boolean
        
        Private packageRateDetailField As PackageRateDetail
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>  _
        Public Property TrackingIds() As TrackingId()
            Get
                ' Returns the stored array itself, not a copy, so changing its items changes this
                ' object.
                Return Me.trackingIdsField
            End Get
            Set(ByVal value() As TrackingId)
                Me.trackingIdsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupNumber() As String
            Get
                Return Me.groupNumberField
            End Get
            Set(ByVal value As String)
                Me.groupNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EffectiveNetDiscount() As Money
            Get
                Return Me.effectiveNetDiscountField
            End Get
            Set(ByVal value As Money)
                Me.effectiveNetDiscountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdjustedCodCollectionAmount() As Money
            Get
                Return Me.adjustedCodCollectionAmountField
            End Get
            Set(ByVal value As Money)
                Me.adjustedCodCollectionAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OversizeClass() As OversizeClassType
            Get
                ' While OversizeClassSpecified is False, this holds the enum's default value, not
                ' a value taken from a message.
                Return Me.oversizeClassField
            End Get
            Set(ByVal value As OversizeClassType)
                Me.oversizeClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OversizeClassSpecified() As Boolean
            Get
                ' XmlIgnore stops this flag from being written as its own element. The serializer
                ' pairs it with OversizeClass purely by the name pattern member plus "Specified",
                ' so renaming either side breaks the pairing.
                Return Me.oversizeClassFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.oversizeClassFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackageRateDetail() As PackageRateDetail
            Get
                Return Me.packageRateDetailField
            End Get
            Set(ByVal value As PackageRateDetail)
                Me.packageRateDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class TrackingId
        
        ''' <summary>
        ''' Presence of TrackingIdType is carried by trackingIdTypeFieldSpecified. Without that flag
        ''' set to True the type is not sent, even if a value was assigned.
        ''' </summary>
        Private trackingIdTypeField As TrackingIdType
        
        Private trackingIdTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members left as Nothing are omitted from the output rather than written as empty
        ''' elements.
        ''' </summary>
        Private formIdField As String
        
        Private trackingNumberField As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property TrackingIdType() As TrackingIdType
            Get
                Return Me.trackingIdTypeField
            End Get
            Set(ByVal value As TrackingIdType)
                Me.trackingIdTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TrackingIdTypeSpecified() As Boolean
            Get
                ' Check this flag before trusting TrackingIdType after reading. When it is False,
                ' the enum holds its default value.
                Return Me.trackingIdTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.trackingIdTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FormId() As String
            Get
                Return Me.formIdField
            End Get
            Set(ByVal value As String)
                Me.formIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set(ByVal value As String)
                Me.trackingNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class EdtTaxDetail
        
        ''' <summary>
        ''' EdtTaxDetail uses the same member-plus-Specified pattern for both of its value-type
        ''' members: TaxType and EffectiveDate.
        ''' </summary>
        Private taxTypeField As EdtTaxType
        
        Private taxTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' DataType "date" writes only the date part of this value. Any time of day is dropped on
        ''' output and reads back as midnight.
        ''' </summary>
        Private effectiveDateField As Date
        
        ''' <summary>
        ''' Without this flag set to True, EffectiveDate is not sent. After reading with the flag
        ''' False, EffectiveDate holds Date's default value, not a real date.
        ''' </summary>
        Private effectiveDateFieldSpecified As Boolean
        
        Private nameField As String
        
        ''' <summary>
        ''' Money references left as Nothing are omitted. TaxableValue and Amount are separate
        ''' elements, and nothing here ties one to the other.
        ''' </summary>
        Private taxableValueField As Money
        
        Private descriptionField As String
        
        Private formulaField As String
        
        Private amountField As Money
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property TaxType() As EdtTaxType
            Get
                Return Me.taxTypeField
            End Get
            Set(ByVal value As EdtTaxType)
                Me.taxTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxTypeSpecified() As Boolean
            Get
                Return Me.taxTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.taxTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set(ByVal value As Date)
                Me.effectiveDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxableValue() As Money
            Get
                Return Me.taxableValueField
            End Get
            Set(ByVal value As Money)
                Me.taxableValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Formula() As String
            Get
                Return Me.formulaField
            End Get
            Set(ByVal value As String)
                Me.formulaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As Money)
                Me.amountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class EdtCommodityTax
        
        Private harmonizedCodeField As String
        
        ''' <summary>
        ''' Each EdtTaxDetail is written as a repeated Taxes element directly under EdtCommodityTax.
        ''' An empty array and Nothing both write no Taxes elements.
        ''' </summary>
        Private taxesField() As EdtTaxDetail
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property HarmonizedCode() As String
            Get
                Return Me.harmonizedCodeField
            End Get
            Set(ByVal value As String)
                Me.harmonizedCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As EdtTaxDetail()
            Get
                ' Returns the stored array itself, so callers share it with this object.
                Return Me.taxesField
            End Get
            Set(ByVal value() As EdtTaxDetail)
                Me.taxesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightRateNotation
        
        ''' <summary>
        ''' Both strings pass through unchecked; Nothing omits the element.
        ''' </summary>
        Private codeField As String
        
        Private descriptionField As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set(ByVal value As String)
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightBaseCharge
        
        ''' <summary>
        ''' FreightClass and RatedAsClass share one enum type but each has its own Specified flag,
        ''' so either can be sent without the other.
        ''' </summary>
        Private freightClassField As FreightClassType
        
        ''' <summary>
        ''' Must be True for FreightClass to be written. It is set to True on read only when the
        ''' element was present.
        ''' </summary>
        Private freightClassFieldSpecified As Boolean
        
        Private ratedAsClassField As FreightClassType
        
        ''' <summary>
        ''' Must be True for RatedAsClass to be written. When it is False after reading,
        ''' RatedAsClass holds the enum default, not a class from the message.
        ''' </summary>
        Private ratedAsClassFieldSpecified As Boolean
        
        Private nmfcCodeField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Weight is a reference type, so Nothing simply omits it and needs no Specified flag.
        ''' </summary>
        Private weightField As Weight
        
        Private chargeRateField As Money
        
        Private chargeBasisField As FreightChargeBasisType
        
        ''' <summary>
        ''' Must be True for ChargeBasis to be written. After reading, check it before using
        ''' ChargeBasis.
        ''' </summary>
        Private chargeBasisFieldSpecified As Boolean
        
        ''' <summary>
        ''' ChargeRate, Weight and ExtendedAmount are stored as received or assigned. This class
        ''' does not compute ExtendedAmount from the other two.
        ''' </summary>
        Private extendedAmountField As Money
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property FreightClass() As FreightClassType
            Get
                Return Me.freightClassField
            End Get
            Set(ByVal value As FreightClassType)
                Me.freightClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightClassSpecified() As Boolean
            Get
                Return Me.freightClassFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.freightClassFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RatedAsClass() As FreightClassType
            Get
                Return Me.ratedAsClassField
            End Get
            Set(ByVal value As FreightClassType)
                Me.ratedAsClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedAsClassSpecified() As Boolean
            Get
                Return Me.ratedAsClassFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ratedAsClassFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NmfcCode() As String
            Get
                Return Me.nmfcCodeField
            End Get
            Set(ByVal value As String)
                Me.nmfcCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set(ByVal value As Weight)
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChargeRate() As Money
            Get
                Return Me.chargeRateField
            End Get
            Set(ByVal value As Money)
                Me.chargeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChargeBasis() As FreightChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set(ByVal value As FreightChargeBasisType)
                Me.chargeBasisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisSpecified() As Boolean
            Get
                Return Me.chargeBasisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExtendedAmount() As Money
            Get
                Return Me.extendedAmountField
            End Get
            Set(ByVal value As Money)
                Me.extendedAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightRateDetail
        
        Private quoteNumberField As String
        
        ''' <summary>
        ''' QuoteType and BaseChargeCalculation are enums, so each relies on its own Specified flag
        ''' for presence.
        ''' </summary>
        Private quoteTypeField As FreightRateQuoteType
        
        Private quoteTypeFieldSpecified As Boolean
        
        Private baseChargeCalculationField As FreightBaseChargeCalculationType
        
        Private baseChargeCalculationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Flat arrays: base charges are written as repeated BaseCharges elements and notations as
        ''' repeated Notations elements, with no list wrapper. Item order is preserved.
        ''' </summary>
        Private baseChargesField() As FreightBaseCharge
        
        Private notationsField() As FreightRateNotation
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property QuoteNumber() As String
            Get
                Return Me.quoteNumberField
            End Get
            Set(ByVal value As String)
                Me.quoteNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QuoteType() As FreightRateQuoteType
            Get
                Return Me.quoteTypeField
            End Get
            Set(ByVal value As FreightRateQuoteType)
                Me.quoteTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuoteTypeSpecified() As Boolean
            Get
                Return Me.quoteTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.quoteTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BaseChargeCalculation() As FreightBaseChargeCalculationType
            Get
                Return Me.baseChargeCalculationField
            End Get
            Set(ByVal value As FreightBaseChargeCalculationType)
                Me.baseChargeCalculationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BaseChargeCalculationSpecified() As Boolean
            Get
                Return Me.baseChargeCalculationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.baseChargeCalculationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BaseCharges")>  _
        Public Property BaseCharges() As FreightBaseCharge()
            Get
                Return Me.baseChargesField
            End Get
            Set(ByVal value() As FreightBaseCharge)
                Me.baseChargesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notations")>  _
        Public Property Notations() As FreightRateNotation()
            Get
                Return Me.notationsField
            End Get
            Set(ByVal value() As FreightRateNotation)
                Me.notationsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShipmentLegRateDetail
        
        ''' <summary>
        ''' Per-leg rate data. The totals below are stored as received or assigned. Nothing in this
        ''' class adds up Surcharges, Taxes, Rebates or FreightDiscounts into their Total members,
        ''' so editing an array does not update its total.
        ''' </summary>
        Private legDescriptionField As String
        
        ''' <summary>
        ''' LegOrigin and LegDestination share the Address type. The property name alone decides
        ''' which element each is written as.
        ''' </summary>
        Private legOriginField As Address
        
        Private legOriginLocationIdField As String
        
        Private legDestinationField As Address
        
        Private legDestinationLocationIdField As String
        
        ''' <summary>
        ''' RateType, PricingCode, RatedWeightMethod, MinimumChargeType and DimDivisorType are
        ''' enums. None of them is written unless its matching Specified flag is True.
        ''' </summary>
        Private rateTypeField As ReturnedRateType
        
        ''' <summary>
        ''' Set to True on read only when RateType appeared in the message.
        ''' </summary>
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
        ''' Flat array of enum values, written as repeated SpecialRatingApplied elements. Nothing
        ''' and an empty array both write none.
        ''' </summary>
        Private specialRatingAppliedField() As SpecialRatingAppliedType
        
        ''' <summary>
        ''' Kept as a String typed nonNegativeInteger and never parsed here. It must be converted
        ''' before any arithmetic, and non-numeric text passes through unchanged.
        ''' </summary>
        Private dimDivisorField As String
        
        Private dimDivisorTypeField As RateDimensionalDivisorType
        
        Private dimDivisorTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal defaults to 0, so a value of 0 alone cannot tell an absent fuel surcharge from a
        ''' zero percent one.
        ''' </summary>
        Private fuelSurchargePercentField As Decimal
        
        ''' <summary>
        ''' Tells the two cases apart. With FuelSurchargePercent at 0 and this flag False, no
        ''' element is written. With the flag True, the element is written with the value 0.
        ''' </summary>
        Private fuelSurchargePercentFieldSpecified As Boolean
        
        ''' <summary>
        ''' TotalBillingWeight and TotalDimWeight are separate elements of the same Weight type.
        ''' Nothing here picks or compares them.
        ''' </summary>
        Private totalBillingWeightField As Weight
        
        Private totalDimWeightField As Weight
        
        Private totalBaseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private totalNetFreightField As Money
        
        Private totalSurchargesField As Money
        
        ''' <summary>
        ''' TotalNetFedExCharge, TotalNetCharge and TotalNetChargeWithDutiesAndTaxes are distinct
        ''' elements. This class keeps each as given and does not check that they agree.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each EdtCommodityTax is written as a repeated DutiesAndTaxes element and carries its own
        ''' nested Taxes list.
        ''' </summary>
        Private dutiesAndTaxesField() As EdtCommodityTax
        
        ''' <summary>
        ''' VariableHandlingCharges and TotalVariableHandlingCharges share one type. Only the
        ''' property name separates them on the wire, so renaming one changes which element it maps
        ''' to.
        ''' </summary>
        Private variableHandlingChargesField As VariableHandlingCharges
        
        Private totalVariableHandlingChargesField As VariableHandlingCharges
        
        ''' <summary>
        ''' Public parameterless constructor needed by the serializer when it reads this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property LegDescription() As String
            Get
                Return Me.legDescriptionField
            End Get
            Set(ByVal value As String)
                Me.legDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LegOrigin() As Address
            Get
                Return Me.legOriginField
            End Get
            Set(ByVal value As Address)
                Me.legOriginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LegOriginLocationId() As String
            Get
                Return Me.legOriginLocationIdField
            End Get
            Set(ByVal value As String)
                Me.legOriginLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LegDestination() As Address
            Get
                Return Me.legDestinationField
            End Get
            Set(ByVal value As Address)
                Me.legDestinationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LegDestinationLocationId() As String
            Get
                Return Me.legDestinationLocationIdField
            End Get
            Set(ByVal value As String)
                Me.legDestinationLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set(ByVal value As ReturnedRateType)
                Me.rateTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RateScale() As String
            Get
                Return Me.rateScaleField
            End Get
            Set(ByVal value As String)
                Me.rateScaleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RateZone() As String
            Get
                Return Me.rateZoneField
            End Get
            Set(ByVal value As String)
                Me.rateZoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PricingCode() As PricingCodeType
            Get
                Return Me.pricingCodeField
            End Get
            Set(ByVal value As PricingCodeType)
                Me.pricingCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PricingCodeSpecified() As Boolean
            Get
                Return Me.pricingCodeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pricingCodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set(ByVal value As RatedWeightMethod)
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set(ByVal value As MinimumChargeType)
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyExchangeRate() As CurrencyExchangeRate
            Get
                Return Me.currencyExchangeRateField
            End Get
            Set(ByVal value As CurrencyExchangeRate)
                Me.currencyExchangeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialRatingApplied")>  _
        Public Property SpecialRatingApplied() As SpecialRatingAppliedType()
            Get
                Return Me.specialRatingAppliedField
            End Get
            Set(ByVal value() As SpecialRatingAppliedType)
                Me.specialRatingAppliedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DimDivisor() As String
            Get
                Return Me.dimDivisorField
            End Get
            Set(ByVal value As String)
                Me.dimDivisorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DimDivisorType() As RateDimensionalDivisorType
            Get
                Return Me.dimDivisorTypeField
            End Get
            Set(ByVal value As RateDimensionalDivisorType)
                Me.dimDivisorTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DimDivisorTypeSpecified() As Boolean
            Get
                Return Me.dimDivisorTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dimDivisorTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FuelSurchargePercent() As Decimal
            Get
                Return Me.fuelSurchargePercentField
            End Get
            Set(ByVal value As Decimal)
                Me.fuelSurchargePercentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FuelSurchargePercentSpecified() As Boolean
            Get
                Return Me.fuelSurchargePercentFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.fuelSurchargePercentFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalBillingWeight() As Weight
            Get
                Return Me.totalBillingWeightField
            End Get
            Set(ByVal value As Weight)
                Me.totalBillingWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalDimWeight() As Weight
            Get
                Return Me.totalDimWeightField
            End Get
            Set(ByVal value As Weight)
                Me.totalDimWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalBaseCharge() As Money
            Get
                Return Me.totalBaseChargeField
            End Get
            Set(ByVal value As Money)
                Me.totalBaseChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set(ByVal value As Money)
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalNetFreight() As Money
            Get
                Return Me.totalNetFreightField
            End Get
            Set(ByVal value As Money)
                Me.totalNetFreightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set(ByVal value As Money)
                Me.totalSurchargesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalNetFedExCharge() As Money
            Get
                Return Me.totalNetFedExChargeField
            End Get
            Set(ByVal value As Money)
                Me.totalNetFedExChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set(ByVal value As Money)
                Me.totalTaxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalNetCharge() As Money
            Get
                Return Me.totalNetChargeField
            End Get
            Set(ByVal value As Money)
                Me.totalNetChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set(ByVal value As Money)
                Me.totalRebatesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalDutiesAndTaxes() As Money
            Get
                Return Me.totalDutiesAndTaxesField
            End Get
            Set(ByVal value As Money)
                Me.totalDutiesAndTaxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalNetChargeWithDutiesAndTaxes() As Money
            Get
                Return Me.totalNetChargeWithDutiesAndTaxesField
            End Get
            Set(ByVal value As Money)
                Me.totalNetChargeWithDutiesAndTaxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightRateDetail() As FreightRateDetail
            Get
                Return Me.freightRateDetailField
            End Get
            Set(ByVal value As FreightRateDetail)
                Me.freightRateDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                ' Returns the stored array itself, not a copy.
                Return Me.freightDiscountsField
            End Get
            Set(ByVal value() As RateDiscount)
                Me.freightDiscountsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set(ByVal value() As Rebate)
                Me.rebatesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set(ByVal value() As Surcharge)
                Me.surchargesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set(ByVal value() As Tax)
                Me.taxesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DutiesAndTaxes")>  _
        Public Property DutiesAndTaxes() As EdtCommodityTax()
            Get
                Return Me.dutiesAndTaxesField
            End Get
            Set(ByVal value() As EdtCommodityTax)
                Me.dutiesAndTaxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set(ByVal value As VariableHandlingCharges)
                Me.variableHandlingChargesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalVariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.totalVariableHandlingChargesField
            End Get
            Set(ByVal value As VariableHandlingCharges)
                Me.totalVariableHandlingChargesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Address
        
        ''' <summary>
        ''' Flat array: each street line is a repeated StreetLines element. Line order is preserved,
        ''' and Nothing or an empty array writes no street lines.
        ''' </summary>
        Private streetLinesField() As String
        
        Private cityField As String
        
        ''' <summary>
        ''' Address strings are not checked for format or length here; Nothing omits the element.
        ''' </summary>
        Private stateOrProvinceCodeField As String
        
        Private postalCodeField As String
        
        Private urbanizationCodeField As String
        
        Private countryCodeField As String
        
        Private countryNameField As String
        
        ''' <summary>
        ''' Boolean defaults to False, so False alone cannot tell "not residential" from "not
        ''' stated".
        ''' </summary>
        Private residentialField As Boolean
        
        ''' <summary>
        ''' Residential is written only while this flag is True. Setting Residential to True without
        ''' setting this flag sends nothing. After reading, a False flag means the element was
        ''' absent.
        ''' </summary>
        Private residentialFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("StreetLines")>  _
        Public Property StreetLines() As String()
            Get
                Return Me.streetLinesField
            End Get
            Set(ByVal value() As String)
                Me.streetLinesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set(ByVal value As String)
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set(ByVal value As String)
                Me.stateOrProvinceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set(ByVal value As String)
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UrbanizationCode() As String
            Get
                Return Me.urbanizationCodeField
            End Get
            Set(ByVal value As String)
                Me.urbanizationCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set(ByVal value As String)
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set(ByVal value As String)
                Me.countryNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set(ByVal value As Boolean)
                Me.residentialField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResidentialSpecified() As Boolean
            Get
                Return Me.residentialFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.residentialFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CurrencyExchangeRate
        
        ''' <summary>
        ''' Currency codes are plain strings with no format check here. The two codes and the rate
        ''' are stored independently.
        ''' </summary>
        Private fromCurrencyField As String
        
        Private intoCurrencyField As String
        
        ''' <summary>
        ''' Decimal defaults to 0, so a Rate of 0 may mean no rate was sent.
        ''' </summary>
        Private rateField As Decimal
        
        ''' <summary>
        ''' Must be True for Rate to be written. After reading, a False value means Rate was absent
        ''' and holds 0 by default.
        ''' </summary>
        Private rateFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property FromCurrency() As String
            Get
                Return Me.fromCurrencyField
            End Get
            Set(ByVal value As String)
                Me.fromCurrencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IntoCurrency() As String
            Get
                Return Me.intoCurrencyField
            End Get
            Set(ByVal value As String)
                Me.intoCurrencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set(ByVal value As Decimal)
                Me.rateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateSpecified() As Boolean
            Get
                ' Check this before using Rate in any conversion, so an absent rate is not treated
                ' as a real rate of 0.
                Return Me.rateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rateFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Destination control statement kinds for the rate service. The XML namespace in
    ''' XmlTypeAttribute, not the Visual Basic namespace this type sits in, decides how the type is
    ''' matched on the wire, so the two names do not have to agree. Members go out by name and have
    ''' no explicit numbers, so a field that is never assigned reads as DEPARTMENT_OF_COMMERCE
    ''' (zero), not as "no statement". Any value the service returns that is not listed here makes
    ''' deserialization throw.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DestinationControlStatementType
        
        '''<remarks/>
        DEPARTMENT_OF_COMMERCE
        
        '''<remarks/>
        DEPARTMENT_OF_STATE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DayOfWeekType
        
        '''<remarks/>
        FRI
        
        '''<remarks/>
        MON
        
        '''<remarks/>
        SAT
        
        '''<remarks/>
        SUN
        
        '''<remarks/>
        THU
        
        '''<remarks/>
        TUE
        
        '''<remarks/>
        WED
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DelayLevelType
        
        '''<remarks/>
        CITY
        
        '''<remarks/>
        COUNTRY
        
        '''<remarks/>
        LOCATION
        
        '''<remarks/>
        POSTAL_CODE
        
        '''<remarks/>
        SERVICE_AREA
        
        '''<remarks/>
        SERVICE_AREA_SPECIAL_SERVICE
        
        '''<remarks/>
        SPECIAL_SERVICE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DelayPointType
        
        '''<remarks/>
        BROKER
        
        '''<remarks/>
        DESTINATION
        
        '''<remarks/>
        ORIGIN
        
        '''<remarks/>
        ORIGIN_DESTINATION_PAIR
        
        '''<remarks/>
        PROOF_OF_DELIVERY_POINT
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DangerousGoodsPackingOptionType
        
        '''<remarks/>
        OVERPACK
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DangerousGoodsAccessibilityType
        
        '''<remarks/>
        ACCESSIBLE
        
        '''<remarks/>
        INACCESSIBLE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomsOptionType
        
        '''<remarks/>
        COURTESY_RETURN_LABEL
        
        '''<remarks/>
        EXHIBITION_TRADE_SHOW
        
        '''<remarks/>
        FAULTY_ITEM
        
        '''<remarks/>
        FOLLOWING_REPAIR
        
        '''<remarks/>
        FOR_REPAIR
        
        '''<remarks/>
        ITEM_FOR_LOAN
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        REJECTED
        
        '''<remarks/>
        REPLACEMENT
        
        '''<remarks/>
        TRIAL
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomerSpecifiedLabelGenerationOptionType
        
        '''<remarks/>
        CONTENT_ON_SHIPPING_LABEL_ONLY
        
        '''<remarks/>
        CONTENT_ON_SHIPPING_LABEL_PREFERRED
        
        '''<remarks/>
        CONTENT_ON_SUPPLEMENTAL_LABEL_ONLY
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomerReferenceType
        
        '''<remarks/>
        BILL_OF_LADING
        
        '''<remarks/>
        CUSTOMER_REFERENCE
        
        '''<remarks/>
        DEPARTMENT_NUMBER
        
        '''<remarks/>
        ELECTRONIC_PRODUCT_CODE
        
        '''<remarks/>
        INTRACOUNTRY_REGULATORY_REFERENCE
        
        '''<remarks/>
        INVOICE_NUMBER
        
        '''<remarks/>
        PACKING_SLIP_NUMBER
        
        '''<remarks/>
        P_O_NUMBER
        
        '''<remarks/>
        RMA_ASSOCIATION
        
        '''<remarks/>
        SHIPMENT_INTEGRITY
        
        '''<remarks/>
        STORE_NUMBER
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomerImageUsageType
        
        '''<remarks/>
        LETTER_HEAD
        
        '''<remarks/>
        SIGNATURE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomLabelCoordinateUnits
        
        '''<remarks/>
        MILS
        
        '''<remarks/>
        PIXELS
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomDeliveryWindowType
        
        '''<remarks/>
        AFTER
        
        '''<remarks/>
        BEFORE
        
        '''<remarks/>
        BETWEEN
        
        '''<remarks/>
        [ON]
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ConsolidationType
        
        '''<remarks/>
        INTERNATIONAL_DISTRIBUTION_FREIGHT
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_GROUND_DIRECT_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_GROUND_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_PRIORITY_DISTRIBUTION
        
        '''<remarks/>
        TRANSBORDER_DISTRIBUTION
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CommitmentDelayType
        
        '''<remarks/>
        HOLIDAY
        
        '''<remarks/>
        NON_WORKDAY
        
        '''<remarks/>
        NO_CITY_DELIVERY
        
        '''<remarks/>
        NO_HOLD_AT_LOCATION
        
        '''<remarks/>
        NO_LOCATION_DELIVERY
        
        '''<remarks/>
        NO_SERVICE_AREA_DELIVERY
        
        '''<remarks/>
        NO_SERVICE_AREA_SPECIAL_SERVICE_DELIVERY
        
        '''<remarks/>
        NO_SPECIAL_SERVICE_DELIVERY
        
        '''<remarks/>
        NO_ZIP_DELIVERY
        
        '''<remarks/>
        WEEKEND
        
        '''<remarks/>
        WEEKEND_SPECIAL
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CodReturnReferenceIndicatorType
        
        '''<remarks/>
        INVOICE
        
        '''<remarks/>
        PO
        
        '''<remarks/>
        REFERENCE
        
        '''<remarks/>
        TRACKING
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CodCollectionType
        
        '''<remarks/>
        ANY
        
        '''<remarks/>
        CASH
        
        '''<remarks/>
        GUARANTEED_FUNDS
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CodAddTransportationChargeBasisType
        
        '''<remarks/>
        COD_SURCHARGE
        
        '''<remarks/>
        NET_CHARGE
        
        '''<remarks/>
        NET_FREIGHT
        
        '''<remarks/>
        TOTAL_CUSTOMER_CHARGE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ClearanceBrokerageType
        
        '''<remarks/>
        BROKER_INCLUSIVE
        
        '''<remarks/>
        BROKER_INCLUSIVE_NON_RESIDENT_IMPORTER
        
        '''<remarks/>
        BROKER_SELECT
        
        '''<remarks/>
        BROKER_SELECT_NON_RESIDENT_IMPORTER
        
        '''<remarks/>
        BROKER_UNASSIGNED
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ChargeBasisLevelType
        
        '''<remarks/>
        CURRENT_PACKAGE
        
        '''<remarks/>
        SUM_OF_PACKAGES
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CarrierCodeType
        
        '''<remarks/>
        FDXC
        
        '''<remarks/>
        FDXE
        
        '''<remarks/>
        FDXG
        
        '''<remarks/>
        FXCC
        
        '''<remarks/>
        FXFR
        
        '''<remarks/>
        FXSP
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum BrokerType
        
        '''<remarks/>
        EXPORT
        
        '''<remarks/>
        IMPORT
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum BarcodeSymbologyType
        
        '''<remarks/>
        CODABAR
        
        '''<remarks/>
        CODE128
        
        '''<remarks/>
        CODE128B
        
        '''<remarks/>
        CODE128C
        
        '''<remarks/>
        CODE128_WIDEBAR
        
        '''<remarks/>
        CODE39
        
        '''<remarks/>
        CODE93
        
        '''<remarks/>
        I2OF5
        
        '''<remarks/>
        MANUAL
        
        '''<remarks/>
        PDF417
        
        '''<remarks/>
        POSTNET
        
        '''<remarks/>
        QR_CODE
        
        '''<remarks/>
        UCC128
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum B13AFilingOptionType
        
        '''<remarks/>
        FEDEX_TO_STAMP
        
        '''<remarks/>
        FILED_ELECTRONICALLY
        
        '''<remarks/>
        MANUALLY_ATTACHED
        
        '''<remarks/>
        NOT_REQUIRED
        
        '''<remarks/>
        SUMMARY_REPORTING
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum AdditionalLabelsType
        
        '''<remarks/>
        BROKER
        
        '''<remarks/>
        CONSIGNEE
        
        '''<remarks/>
        CUSTOMS
        
        '''<remarks/>
        DESTINATION
        
        '''<remarks/>
        MANIFEST
        
        '''<remarks/>
        ORIGIN
        
        '''<remarks/>
        RECIPIENT
        
        '''<remarks/>
        SHIPPER
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum AlcoholRecipientType
        
        '''<remarks/>
        CONSUMER
        
        '''<remarks/>
        LICENSEE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum AccessorRoleType
        
        '''<remarks/>
        SHIPMENT_COMPLETOR
        
        '''<remarks/>
        SHIPMENT_INITIATOR
    End Enum

	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.SerializableAttribute(),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class ShipmentRateDetail
		
		''' <summary>
		''' Shipment-level rate breakdown as it travels in the rate XML. Each value-type member
		''' (enum, Decimal) is paired with a ...Specified Boolean. XmlSerializer writes the element
		''' only when that flag is True and sets the flag to True when the element is read. A value
		''' type cannot be Nothing, so without the flag a missing element could not be told apart
		''' from the type's default value.
		''' </summary>
		Private rateTypeField As ReturnedRateType
		
		''' <summary>
		''' False after reading means RateType was absent from the XML. RateType then holds the
		''' enum's default value (0), not a rate type the service returned.
		''' </summary>
		Private rateTypeFieldSpecified As Boolean
		
		''' <summary>
		''' Reference-type members such as this String need no Specified flag, because Nothing
		''' itself means the element is absent and is not written.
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
		''' Serialized as repeated SpecialRatingApplied elements with no wrapper element. Nothing
		''' and an empty array both produce no elements, and on read the array stays Nothing when
		''' none are present, so check it for Nothing before looping.
		''' </summary>
		Private specialRatingAppliedField() As SpecialRatingAppliedType
		
		''' <summary>
		''' Held as String because XSD nonNegativeInteger has no upper bound. Callers must parse it
		''' before doing arithmetic with it, and a value outside the range of Integer can still
		''' arrive.
		''' </summary>
		Private dimDivisorField As String
		
		Private dimDivisorTypeField As RateDimensionalDivisorType
		
		Private dimDivisorTypeFieldSpecified As Boolean
		
		''' <summary>
		''' A fuel surcharge of 0 is only meaningful when FuelSurchargePercentSpecified is True.
		''' With the flag False, the 0 just means the element was missing.
		''' </summary>
		Private fuelSurchargePercentField As Decimal
		
		Private fuelSurchargePercentFieldSpecified As Boolean
		
		Private totalBillingWeightField As Weight
		
		Private totalDimWeightField As Weight
		
		''' <summary>
		''' The totals below are carried as separate Money values exactly as read. Nothing in this
		''' class derives one from another or checks that they agree, so TotalNetCharge is not
		''' recomputed from base charge, discounts and surcharges.
		''' </summary>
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
		''' Per-leg breakdown, written as repeated ShipmentLegRateDetails elements. It is Nothing
		''' when the XML has none.
		''' </summary>
		Private shipmentLegRateDetailsField() As ShipmentLegRateDetail
		
		Private freightRateDetailField As FreightRateDetail
		
		''' <summary>
		''' The itemized FreightDiscounts, Rebates, Surcharges, Taxes and DutiesAndTaxes sit beside
		''' the matching totals above. No code here keeps the items and the totals consistent when
		''' either side is changed.
		''' </summary>
		Private freightDiscountsField() As RateDiscount
		
		Private rebatesField() As Rebate
		
		Private surchargesField() As Surcharge
		
		Private taxesField() As Tax
		
		Private dutiesAndTaxesField() As EdtCommodityTax
		
		''' <summary>
		''' This member and TotalVariableHandlingCharges share one type but are separate elements.
		''' Either may be Nothing independently.
		''' </summary>
		Private variableHandlingChargesField As VariableHandlingCharges
		
		Private totalVariableHandlingChargesField As VariableHandlingCharges
		
		'<remarks/>
		Public Property RateType() As ReturnedRateType
			Get
				Return Me.rateTypeField
			End Get
			Set
				Me.rateTypeField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property RateTypeSpecified() As Boolean
			Get
				' XmlIgnore keeps this flag itself out of the XML. XmlSerializer still finds it by
				' the name RateType plus "Specified" and uses it to decide whether RateType is
				' written, so renaming either property breaks that link.
				Return Me.rateTypeFieldSpecified
			End Get
			Set
				' When building a request, set this to True together with RateType. Otherwise the
				' assigned RateType is silently left out of the XML.
				Me.rateTypeFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property RateScale() As String
			Get
				Return Me.rateScaleField
			End Get
			Set
				Me.rateScaleField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property RateZone() As String
			Get
				Return Me.rateZoneField
			End Get
			Set
				Me.rateZoneField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property PricingCode() As PricingCodeType
			Get
				Return Me.pricingCodeField
			End Get
			Set
				Me.pricingCodeField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property PricingCodeSpecified() As Boolean
			Get
				Return Me.pricingCodeFieldSpecified
			End Get
			Set
				Me.pricingCodeFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property RatedWeightMethod() As RatedWeightMethod
			Get
				Return Me.ratedWeightMethodField
			End Get
			Set
				Me.ratedWeightMethodField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property RatedWeightMethodSpecified() As Boolean
			Get
				Return Me.ratedWeightMethodFieldSpecified
			End Get
			Set
				Me.ratedWeightMethodFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property MinimumChargeType() As MinimumChargeType
			Get
				Return Me.minimumChargeTypeField
			End Get
			Set
				Me.minimumChargeTypeField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property MinimumChargeTypeSpecified() As Boolean
			Get
				Return Me.minimumChargeTypeFieldSpecified
			End Get
			Set
				Me.minimumChargeTypeFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property CurrencyExchangeRate() As CurrencyExchangeRate
			Get
				Return Me.currencyExchangeRateField
			End Get
			Set
				Me.currencyExchangeRateField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("SpecialRatingApplied")>  _
		Public Property SpecialRatingApplied() As SpecialRatingAppliedType()
			Get
				' Array getters return the stored array itself, not a copy, so changing an element
				' of the returned array changes this object.
				Return Me.specialRatingAppliedField
			End Get
			Set
				Me.specialRatingAppliedField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
		Public Property DimDivisor() As String
			Get
				Return Me.dimDivisorField
			End Get
			Set
				Me.dimDivisorField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property DimDivisorType() As RateDimensionalDivisorType
			Get
				Return Me.dimDivisorTypeField
			End Get
			Set
				Me.dimDivisorTypeField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DimDivisorTypeSpecified() As Boolean
			Get
				Return Me.dimDivisorTypeFieldSpecified
			End Get
			Set
				Me.dimDivisorTypeFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property FuelSurchargePercent() As Decimal
			Get
				Return Me.fuelSurchargePercentField
			End Get
			Set
				Me.fuelSurchargePercentField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property FuelSurchargePercentSpecified() As Boolean
			Get
				Return Me.fuelSurchargePercentFieldSpecified
			End Get
			Set
				Me.fuelSurchargePercentFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalBillingWeight() As Weight
			Get
				Return Me.totalBillingWeightField
			End Get
			Set
				Me.totalBillingWeightField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalDimWeight() As Weight
			Get
				Return Me.totalDimWeightField
			End Get
			Set
				Me.totalDimWeightField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalBaseCharge() As Money
			Get
				Return Me.totalBaseChargeField
			End Get
			Set
				Me.totalBaseChargeField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalFreightDiscounts() As Money
			Get
				Return Me.totalFreightDiscountsField
			End Get
			Set
				Me.totalFreightDiscountsField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalNetFreight() As Money
			Get
				Return Me.totalNetFreightField
			End Get
			Set
				Me.totalNetFreightField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalSurcharges() As Money
			Get
				Return Me.totalSurchargesField
			End Get
			Set
				Me.totalSurchargesField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalNetFedExCharge() As Money
			Get
				Return Me.totalNetFedExChargeField
			End Get
			Set
				Me.totalNetFedExChargeField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalTaxes() As Money
			Get
				Return Me.totalTaxesField
			End Get
			Set
				Me.totalTaxesField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalNetCharge() As Money
			Get
				Return Me.totalNetChargeField
			End Get
			Set
				Me.totalNetChargeField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalRebates() As Money
			Get
				Return Me.totalRebatesField
			End Get
			Set
				Me.totalRebatesField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalDutiesAndTaxes() As Money
			Get
				Return Me.totalDutiesAndTaxesField
			End Get
			Set
				Me.totalDutiesAndTaxesField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalNetChargeWithDutiesAndTaxes() As Money
			Get
				Return Me.totalNetChargeWithDutiesAndTaxesField
			End Get
			Set
				Me.totalNetChargeWithDutiesAndTaxesField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("ShipmentLegRateDetails")>  _
		Public Property ShipmentLegRateDetails() As ShipmentLegRateDetail()
			Get
				Return Me.shipmentLegRateDetailsField
			End Get
			Set
				Me.shipmentLegRateDetailsField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property FreightRateDetail() As FreightRateDetail
			Get
				Return Me.freightRateDetailField
			End Get
			Set
				Me.freightRateDetailField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
		Public Property FreightDiscounts() As RateDiscount()
			Get
				Return Me.freightDiscountsField
			End Get
			Set
				Me.freightDiscountsField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
		Public Property Rebates() As Rebate()
			Get
				Return Me.rebatesField
			End Get
			Set
				Me.rebatesField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
		Public Property Surcharges() As Surcharge()
			Get
				Return Me.surchargesField
			End Get
			Set
				Me.surchargesField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
		Public Property Taxes() As Tax()
			Get
				Return Me.taxesField
			End Get
			Set
				Me.taxesField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("DutiesAndTaxes")>  _
		Public Property DutiesAndTaxes() As EdtCommodityTax()
			Get
				Return Me.dutiesAndTaxesField
			End Get
			Set
				Me.dutiesAndTaxesField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property VariableHandlingCharges() As VariableHandlingCharges
			Get
				Return Me.variableHandlingChargesField
			End Get
			Set
				Me.variableHandlingChargesField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalVariableHandlingCharges() As VariableHandlingCharges
			Get
				Return Me.totalVariableHandlingChargesField
			End Get
			Set
				Me.totalVariableHandlingChargesField = value
			End Set
		End Property
	End Class
	
	'<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class RatedShipmentDetail
		
		''' <summary>
		''' One rated variant of a shipment: shipment-level totals plus per-package results. Every
		''' member is a reference type, so there are no Specified flags. A member the XML omits
		''' stays Nothing, so readers must test ShipmentRateDetail and the Money values before
		''' dereferencing them.
		''' </summary>
		Private effectiveNetDiscountField As Money
		
		Private adjustedCodCollectionAmountField As Money
		
		Private shipmentRateDetailField As ShipmentRateDetail
		
		''' <summary>
		''' Written as repeated RatedPackages elements with no wrapper. It stays Nothing when no
		''' package details were read.
		''' </summary>
		Private ratedPackagesField() As RatedPackageDetail
		
		'<remarks/>
		Public Property EffectiveNetDiscount() As Money
			Get
				Return Me.effectiveNetDiscountField
			End Get
			Set
				Me.effectiveNetDiscountField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property AdjustedCodCollectionAmount() As Money
			Get
				Return Me.adjustedCodCollectionAmountField
			End Get
			Set
				Me.adjustedCodCollectionAmountField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property ShipmentRateDetail() As ShipmentRateDetail
			Get
				Return Me.shipmentRateDetailField
			End Get
			Set
				Me.shipmentRateDetailField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("RatedPackages")>  _
		Public Property RatedPackages() As RatedPackageDetail()
			Get
				Return Me.ratedPackagesField
			End Get
			Set
				Me.ratedPackagesField = value
			End Set
		End Property
	End Class
	
	'<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class Distance
		
		''' <summary>
		''' Both Value and Units carry Specified flags and can be present independently. If only
		''' Value is read, Units holds its default (0) with UnitsSpecified False, so check
		''' UnitsSpecified before treating Value as a distance in any unit.
		''' </summary>
		Private valueField As Decimal
		
		Private valueFieldSpecified As Boolean
		
		Private unitsField As DistanceUnits
		
		Private unitsFieldSpecified As Boolean
		
		'<remarks/>
		Public Property Value() As Decimal
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ValueSpecified() As Boolean
			Get
				Return Me.valueFieldSpecified
			End Get
			Set
				Me.valueFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property Units() As DistanceUnits
			Get
				Return Me.unitsField
			End Get
			Set
				Me.unitsField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property UnitsSpecified() As Boolean
			Get
				Return Me.unitsFieldSpecified
			End Get
			Set
				Me.unitsFieldSpecified = value
			End Set
		End Property
	End Class
	
	'<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class FreightServiceCenterDetail
		
		''' <summary>
		''' Details of one freight service center, used for both the origin and the destination in
		''' FreightCommitDetail. Value-type members have Specified flags. LocalDistance and
		''' ContactAndAddress are Nothing when absent.
		''' </summary>
		Private interlineCarrierCodeField As String
		
		Private interlineCarrierNameField As String
		
		''' <summary>
		''' 0 here means "no extra days" only when AdditionalDaysSpecified is True. When the flag is
		''' False, the element was absent and 0 is just the Integer default.
		''' </summary>
		Private additionalDaysField As Integer
		
		Private additionalDaysFieldSpecified As Boolean
		
		Private localServiceField As ServiceType
		
		Private localServiceFieldSpecified As Boolean
		
		Private localDistanceField As Distance
		
		''' <summary>
		''' Kept as the raw XSD duration text, not a TimeSpan, so it must be parsed before use, for
		''' example with XmlConvert.ToTimeSpan, where "PT2H30M" gives two and a half hours. Nothing
		''' here checks the format when the property is set.
		''' </summary>
		Private localDurationField As String
		
		Private localServiceSchedulingField As FreightServiceSchedulingType
		
		Private localServiceSchedulingFieldSpecified As Boolean
		
		''' <summary>
		''' Written as repeated LimitedServiceDays elements. Nothing or an empty array means no such
		''' element is sent.
		''' </summary>
		Private limitedServiceDaysField() As DayOfWeekType
		
		Private gatewayLocationIdField As String
		
		Private locationField As String
		
		Private contactAndAddressField As ContactAndAddress
		
		'<remarks/>
		Public Property InterlineCarrierCode() As String
			Get
				Return Me.interlineCarrierCodeField
			End Get
			Set
				Me.interlineCarrierCodeField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property InterlineCarrierName() As String
			Get
				Return Me.interlineCarrierNameField
			End Get
			Set
				Me.interlineCarrierNameField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property AdditionalDays() As Integer
			Get
				Return Me.additionalDaysField
			End Get
			Set
				Me.additionalDaysField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property AdditionalDaysSpecified() As Boolean
			Get
				Return Me.additionalDaysFieldSpecified
			End Get
			Set
				Me.additionalDaysFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property LocalService() As ServiceType
			Get
				Return Me.localServiceField
			End Get
			Set
				Me.localServiceField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property LocalServiceSpecified() As Boolean
			Get
				Return Me.localServiceFieldSpecified
			End Get
			Set
				Me.localServiceFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property LocalDistance() As Distance
			Get
				Return Me.localDistanceField
			End Get
			Set
				Me.localDistanceField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="duration")>  _
		Public Property LocalDuration() As String
			Get
				Return Me.localDurationField
			End Get
			Set
				Me.localDurationField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property LocalServiceScheduling() As FreightServiceSchedulingType
			Get
				Return Me.localServiceSchedulingField
			End Get
			Set
				Me.localServiceSchedulingField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property LocalServiceSchedulingSpecified() As Boolean
			Get
				Return Me.localServiceSchedulingFieldSpecified
			End Get
			Set
				Me.localServiceSchedulingFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("LimitedServiceDays")>  _
		Public Property LimitedServiceDays() As DayOfWeekType()
			Get
				Return Me.limitedServiceDaysField
			End Get
			Set
				Me.limitedServiceDaysField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property GatewayLocationId() As String
			Get
				Return Me.gatewayLocationIdField
			End Get
			Set
				Me.gatewayLocationIdField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property Location() As String
			Get
				Return Me.locationField
			End Get
			Set
				Me.locationField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property ContactAndAddress() As ContactAndAddress
			Get
				Return Me.contactAndAddressField
			End Get
			Set
				Me.contactAndAddressField = value
			End Set
		End Property
	End Class
	
	'<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class ContactAndAddress
		
		''' <summary>
		''' Both parts are optional reference types. Either Contact or Address can be Nothing while
		''' the other is set.
		''' </summary>
		Private contactField As Contact
		
		Private addressField As Address
		
		'<remarks/>
		Public Property Contact() As Contact
			Get
				Return Me.contactField
			End Get
			Set
				Me.contactField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property Address() As Address
			Get
				Return Me.addressField
			End Get
			Set
				Me.addressField = value
			End Set
		End Property
	End Class
	
	'<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class Contact
		
		''' <summary>
		''' All members are Strings with no Specified flags. A missing element leaves the property
		''' Nothing, while an empty element such as &lt;PhoneNumber/&gt; reads back as an empty
		''' string, so callers testing for "no value" should handle both.
		''' </summary>
		Private contactIdField As String
		
		Private personNameField As String
		
		Private titleField As String
		
		Private companyNameField As String
		
		Private phoneNumberField As String
		
		Private phoneExtensionField As String
		
		Private tollFreePhoneNumberField As String
		
		Private pagerNumberField As String
		
		Private faxNumberField As String
		
		Private eMailAddressField As String
		
		'<remarks/>
		Public Property ContactId() As String
			Get
				Return Me.contactIdField
			End Get
			Set
				Me.contactIdField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property PersonName() As String
			Get
				Return Me.personNameField
			End Get
			Set
				Me.personNameField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property Title() As String
			Get
				Return Me.titleField
			End Get
			Set
				Me.titleField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property CompanyName() As String
			Get
				Return Me.companyNameField
			End Get
			Set
				Me.companyNameField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property PhoneNumber() As String
			Get
				Return Me.phoneNumberField
			End Get
			Set
				Me.phoneNumberField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property PhoneExtension() As String
			Get
				Return Me.phoneExtensionField
			End Get
			Set
				Me.phoneExtensionField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TollFreePhoneNumber() As String
			Get
				Return Me.tollFreePhoneNumberField
			End Get
			Set
				Me.tollFreePhoneNumberField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property PagerNumber() As String
			Get
				Return Me.pagerNumberField
			End Get
			Set
				Me.pagerNumberField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property FaxNumber() As String
			Get
				Return Me.faxNumberField
			End Get
			Set
				Me.faxNumberField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property EMailAddress() As String
			Get
				Return Me.eMailAddressField
			End Get
			Set
				Me.eMailAddressField = value
			End Set
		End Property
	End Class
	
	'<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class FreightCommitDetail
		
		''' <summary>
		''' Origin and destination use the same detail type. TotalDistance is a separate value that
		''' is not computed from the two LocalDistance members.
		''' </summary>
		Private originDetailField As FreightServiceCenterDetail
		
		Private destinationDetailField As FreightServiceCenterDetail
		
		Private totalDistanceField As Distance
		
		'<remarks/>
		Public Property OriginDetail() As FreightServiceCenterDetail
			Get
				Return Me.originDetailField
			End Get
			Set
				Me.originDetailField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property DestinationDetail() As FreightServiceCenterDetail
			Get
				Return Me.destinationDetailField
			End Get
			Set
				Me.destinationDetailField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TotalDistance() As Distance
			Get
				Return Me.totalDistanceField
			End Get
			Set
				Me.totalDistanceField = value
			End Set
		End Property
	End Class
	
	'<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class DelayDetail
		
		''' <summary>
		''' Serialized as XSD date (see the DataType on the property). Only the calendar date is
		''' written, any time of day on the assigned value is dropped, and a value read back has
		''' midnight as its time.
		''' </summary>
		Private dateField As Date
		
		Private dateFieldSpecified As Boolean
		
		Private dayOfWeekField As DayOfWeekType
		
		Private dayOfWeekFieldSpecified As Boolean
		
		Private levelField As DelayLevelType
		
		Private levelFieldSpecified As Boolean
		
		Private pointField As DelayPointType
		
		Private pointFieldSpecified As Boolean
		
		Private typeField As CommitmentDelayType
		
		Private typeFieldSpecified As Boolean
		
		Private descriptionField As String
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
		Public Property [Date]() As Date
			Get
				' The brackets are needed because Date is a Visual Basic keyword. The XML element
				' name is still Date.
				Return Me.dateField
			End Get
			Set
				Me.dateField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DateSpecified() As Boolean
			Get
				Return Me.dateFieldSpecified
			End Get
			Set
				Me.dateFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property DayOfWeek() As DayOfWeekType
			Get
				Return Me.dayOfWeekField
			End Get
			Set
				Me.dayOfWeekField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DayOfWeekSpecified() As Boolean
			Get
				Return Me.dayOfWeekFieldSpecified
			End Get
			Set
				Me.dayOfWeekFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property Level() As DelayLevelType
			Get
				Return Me.levelField
			End Get
			Set
				Me.levelField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property LevelSpecified() As Boolean
			Get
				Return Me.levelFieldSpecified
			End Get
			Set
				Me.levelFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property Point() As DelayPointType
			Get
				Return Me.pointField
			End Get
			Set
				Me.pointField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property PointSpecified() As Boolean
			Get
				Return Me.pointFieldSpecified
			End Get
			Set
				Me.pointFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property Type() As CommitmentDelayType
			Get
				Return Me.typeField
			End Get
			Set
				Me.typeField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property TypeSpecified() As Boolean
			Get
				Return Me.typeFieldSpecified
			End Get
			Set
				Me.typeFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property Description() As String
			Get
				Return Me.descriptionField
			End Get
			Set
				Me.descriptionField = value
			End Set
		End Property
	End Class
	
	'<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class CommitDetail
		
		''' <summary>
		''' Delivery commitment for one service option. Many members come in pairs, such as a
		''' timestamp and its DayOfWeek, or a broker commit and its day. Each part of a pair has its
		''' own Specified flag and can be present without the other, and nothing here checks that
		''' the pair agrees.
		''' </summary>
		Private commodityNameField As String
		
		Private serviceTypeField As ServiceType
		
		Private serviceTypeFieldSpecified As Boolean
		
		Private appliedOptionsField() As ServiceOptionType
		
		Private appliedSubOptionsField As ServiceSubOptionDetail
		
		Private derivedShipmentSignatureOptionField As SignatureOptionDetail
		
		Private derivedPackageSignatureOptionsField() As SignatureOptionDetail
		
		''' <summary>
		''' No DataType is given, so this is serialized as XSD dateTime and keeps its time of day.
		''' ProofOfDeliveryDate below is date-only and loses the time.
		''' </summary>
		Private commitTimestampField As Date
		
		Private commitTimestampFieldSpecified As Boolean
		
		Private dayOfWeekField As DayOfWeekType
		
		Private dayOfWeekFieldSpecified As Boolean
		
		''' <summary>
		''' TransitTime and MaximumTransitTime are separate enum values. Nothing here enforces that
		''' the maximum is not shorter than the transit time.
		''' </summary>
		Private transitTimeField As TransitTimeType
		
		Private transitTimeFieldSpecified As Boolean
		
		Private maximumTransitTimeField As TransitTimeType
		
		Private maximumTransitTimeFieldSpecified As Boolean
		
		Private destinationServiceAreaField As String
		
		''' <summary>
		''' BrokerAddress and BrokerLocationId are Nothing when the XML omits them. The broker
		''' commit fields below have their own Specified flags.
		''' </summary>
		Private brokerAddressField As Address
		
		Private brokerLocationIdField As String
		
		Private brokerCommitTimestampField As Date
		
		Private brokerCommitTimestampFieldSpecified As Boolean
		
		Private brokerCommitDayOfWeekField As DayOfWeekType
		
		Private brokerCommitDayOfWeekFieldSpecified As Boolean
		
		''' <summary>
		''' Held as String for XSD nonNegativeInteger, like DimDivisor. Parse it before adding it to
		''' a date, for example "2" means two days only after conversion.
		''' </summary>
		Private brokerToDestinationDaysField As String
		
		''' <summary>
		''' Date-only, like DelayDetail.Date: any time of day is dropped on write.
		''' </summary>
		Private proofOfDeliveryDateField As Date
		
		Private proofOfDeliveryDateFieldSpecified As Boolean
		
		Private proofOfDeliveryDayOfWeekField As DayOfWeekType
		
		Private proofOfDeliveryDayOfWeekFieldSpecified As Boolean
		
		''' <summary>
		''' CommitMessages, DeliveryMessages and DelayDetails are each written as repeated elements
		''' with no wrapper. Each stays Nothing when none are present.
		''' </summary>
		Private commitMessagesField() As Notification
		
		Private deliveryMessagesField() As String
		
		Private delayDetailsField() As DelayDetail
		
		Private documentContentField As InternationalDocumentContentType
		
		Private documentContentFieldSpecified As Boolean
		
		Private requiredDocumentsField() As RequiredShippingDocumentType
		
		''' <summary>
		''' Nothing unless the XML carries freight commitment details, so test it before reading
		''' OriginDetail or DestinationDetail.
		''' </summary>
		Private freightCommitDetailField As FreightCommitDetail
		
		'<remarks/>
		Public Property CommodityName() As String
			Get
				Return Me.commodityNameField
			End Get
			Set
				Me.commodityNameField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property ServiceType() As ServiceType
			Get
				Return Me.serviceTypeField
			End Get
			Set
				Me.serviceTypeField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ServiceTypeSpecified() As Boolean
			Get
				Return Me.serviceTypeFieldSpecified
			End Get
			Set
				Me.serviceTypeFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("AppliedOptions")>  _
		Public Property AppliedOptions() As ServiceOptionType()
			Get
				Return Me.appliedOptionsField
			End Get
			Set
				Me.appliedOptionsField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property AppliedSubOptions() As ServiceSubOptionDetail
			Get
				Return Me.appliedSubOptionsField
			End Get
			Set
				Me.appliedSubOptionsField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property DerivedShipmentSignatureOption() As SignatureOptionDetail
			Get
				Return Me.derivedShipmentSignatureOptionField
			End Get
			Set
				Me.derivedShipmentSignatureOptionField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("DerivedPackageSignatureOptions")>  _
		Public Property DerivedPackageSignatureOptions() As SignatureOptionDetail()
			Get
				Return Me.derivedPackageSignatureOptionsField
			End Get
			Set
				Me.derivedPackageSignatureOptionsField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property CommitTimestamp() As Date
			Get
				Return Me.commitTimestampField
			End Get
			Set
				Me.commitTimestampField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property CommitTimestampSpecified() As Boolean
			Get
				Return Me.commitTimestampFieldSpecified
			End Get
			Set
				Me.commitTimestampFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property DayOfWeek() As DayOfWeekType
			Get
				Return Me.dayOfWeekField
			End Get
			Set
				Me.dayOfWeekField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DayOfWeekSpecified() As Boolean
			Get
				Return Me.dayOfWeekFieldSpecified
			End Get
			Set
				Me.dayOfWeekFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property TransitTime() As TransitTimeType
			Get
				Return Me.transitTimeField
			End Get
			Set
				Me.transitTimeField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property TransitTimeSpecified() As Boolean
			Get
				Return Me.transitTimeFieldSpecified
			End Get
			Set
				Me.transitTimeFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property MaximumTransitTime() As TransitTimeType
			Get
				Return Me.maximumTransitTimeField
			End Get
			Set
				Me.maximumTransitTimeField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property MaximumTransitTimeSpecified() As Boolean
			Get
				Return Me.maximumTransitTimeFieldSpecified
			End Get
			Set
				Me.maximumTransitTimeFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property DestinationServiceArea() As String
			Get
				Return Me.destinationServiceAreaField
			End Get
			Set
				Me.destinationServiceAreaField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property BrokerAddress() As Address
			Get
				Return Me.brokerAddressField
			End Get
			Set
				Me.brokerAddressField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property BrokerLocationId() As String
			Get
				Return Me.brokerLocationIdField
			End Get
			Set
				Me.brokerLocationIdField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property BrokerCommitTimestamp() As Date
			Get
				Return Me.brokerCommitTimestampField
			End Get
			Set
				Me.brokerCommitTimestampField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property BrokerCommitTimestampSpecified() As Boolean
			Get
				Return Me.brokerCommitTimestampFieldSpecified
			End Get
			Set
				Me.brokerCommitTimestampFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property BrokerCommitDayOfWeek() As DayOfWeekType
			Get
				Return Me.brokerCommitDayOfWeekField
			End Get
			Set
				Me.brokerCommitDayOfWeekField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property BrokerCommitDayOfWeekSpecified() As Boolean
			Get
				Return Me.brokerCommitDayOfWeekFieldSpecified
			End Get
			Set
				Me.brokerCommitDayOfWeekFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
		Public Property BrokerToDestinationDays() As String
			Get
				Return Me.brokerToDestinationDaysField
			End Get
			Set
				Me.brokerToDestinationDaysField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
		Public Property ProofOfDeliveryDate() As Date
			Get
				Return Me.proofOfDeliveryDateField
			End Get
			Set
				Me.proofOfDeliveryDateField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ProofOfDeliveryDateSpecified() As Boolean
			Get
				Return Me.proofOfDeliveryDateFieldSpecified
			End Get
			Set
				Me.proofOfDeliveryDateFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property ProofOfDeliveryDayOfWeek() As DayOfWeekType
			Get
				Return Me.proofOfDeliveryDayOfWeekField
			End Get
			Set
				Me.proofOfDeliveryDayOfWeekField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ProofOfDeliveryDayOfWeekSpecified() As Boolean
			Get
				Return Me.proofOfDeliveryDayOfWeekFieldSpecified
			End Get
			Set
				Me.proofOfDeliveryDayOfWeekFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("CommitMessages")>  _
		Public Property CommitMessages() As Notification()
			Get
				Return Me.commitMessagesField
			End Get
			Set
				Me.commitMessagesField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("DeliveryMessages")>  _
		Public Property DeliveryMessages() As String()
			Get
				Return Me.deliveryMessagesField
			End Get
			Set
				Me.deliveryMessagesField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("DelayDetails")>  _
		Public Property DelayDetails() As DelayDetail()
			Get
				Return Me.delayDetailsField
			End Get
			Set
				Me.delayDetailsField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property DocumentContent() As InternationalDocumentContentType
			Get
				Return Me.documentContentField
			End Get
			Set
				Me.documentContentField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DocumentContentSpecified() As Boolean
			Get
				Return Me.documentContentFieldSpecified
			End Get
			Set
				Me.documentContentFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("RequiredDocuments")>  _
		Public Property RequiredDocuments() As RequiredShippingDocumentType()
			Get
				Return Me.requiredDocumentsField
			End Get
			Set
				Me.requiredDocumentsField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property FreightCommitDetail() As FreightCommitDetail
			Get
				Return Me.freightCommitDetailField
			End Get
			Set
				Me.freightCommitDetailField = value
			End Set
		End Property
	End Class
	
	'<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
	Public Partial Class ServiceSubOptionDetail
		
		''' <summary>
		''' Sub-options attached to a commitment. FreightGuarantee and SmartPostIndicia are enums
		''' gated by Specified flags. SmartPostHubId is a String that is Nothing when absent, so any
		''' combination of the three can be set.
		''' </summary>
		Private freightGuaranteeField As FreightGuaranteeType
		
		''' <summary>
		''' False means no FreightGuarantee element is written, even if FreightGuarantee has been
		''' assigned a value.
		''' </summary>
		Private freightGuaranteeFieldSpecified As Boolean
		
		Private smartPostHubIdField As String
		
		Private smartPostIndiciaField As SmartPostIndiciaType
		
		''' <summary>
		''' Must be set True together with SmartPostIndicia for the value to reach the XML.
		''' </summary>
		Private smartPostIndiciaFieldSpecified As Boolean
		
		'<remarks/>
		Public Property FreightGuarantee() As FreightGuaranteeType
			Get
				Return Me.freightGuaranteeField
			End Get
			Set
				Me.freightGuaranteeField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property FreightGuaranteeSpecified() As Boolean
			Get
				Return Me.freightGuaranteeFieldSpecified
			End Get
			Set
				Me.freightGuaranteeFieldSpecified = value
			End Set
		End Property
		
		'<remarks/>
		Public Property SmartPostHubId() As String
			Get
				Return Me.smartPostHubIdField
			End Get
			Set
				Me.smartPostHubIdField = value
			End Set
		End Property
		
		'<remarks/>
		Public Property SmartPostIndicia() As SmartPostIndiciaType
			Get
				Return Me.smartPostIndiciaField
			End Get
			Set
				Me.smartPostIndiciaField = value
			End Set
		End Property
		
		'<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property SmartPostIndiciaSpecified() As Boolean
			Get
				Return Me.smartPostIndiciaFieldSpecified
			End Get
			Set
				Me.smartPostIndiciaFieldSpecified = value
			End Set
		End Property
	End Class

    ''' <summary>
    ''' One hazardous-goods container in a rate request or reply. Every element of this type is
    ''' qualified with the v18 rate namespace set in XmlType, and the same namespace is used on
    ''' every type in this file; changing it on one type means its elements no longer match what the
    ''' service sends or expects. The serializer needs the implicit public parameterless
    ''' constructor, so any added constructor must come with one that takes no arguments. Elements
    ''' are written in the order the properties are declared, so keep that order when editing. The
    ''' GeneratedCode attribute marks this file as tool-produced, and hand edits are lost when the
    ''' web reference is updated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DangerousGoodsContainer
        
        Private packingTypeField As HazardousContainerPackingType
        
        ''' <summary>
        ''' Set this flag to True whenever PackingType is assigned. The serializer writes the
        ''' PackingType element only when the flag is True, so an enum value set on its own is
        ''' dropped from the request without any error. On a reply the flag is True only if the
        ''' element was present. When it is False, PackingType just holds the enum's default and
        ''' carries no meaning.
        ''' </summary>
        Private packingTypeFieldSpecified As Boolean
        
        Private containerTypeField As String
        
        Private radioactiveContainerClassField As RadioactiveContainerClassType
        
        Private radioactiveContainerClassFieldSpecified As Boolean
        
        Private numberOfContainersField As String
        
        Private hazardousCommoditiesField() As HazardousCommodityContent
        
        Public Property PackingType() As HazardousContainerPackingType
            Get
                Return Me.packingTypeField
            End Get
            Set
                Me.packingTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by its
        ''' name, PackingType plus Specified, and uses it to decide whether PackingType is written.
        ''' Renaming either property breaks that pairing without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingTypeSpecified() As Boolean
            Get
                Return Me.packingTypeFieldSpecified
            End Get
            Set
                Me.packingTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property ContainerType() As String
            Get
                Return Me.containerTypeField
            End Get
            Set
                Me.containerTypeField = value
            End Set
        End Property
        
        Public Property RadioactiveContainerClass() As RadioactiveContainerClassType
            Get
                Return Me.radioactiveContainerClassField
            End Get
            Set
                Me.radioactiveContainerClassField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RadioactiveContainerClassSpecified() As Boolean
            Get
                Return Me.radioactiveContainerClassFieldSpecified
            End Get
            Set
                Me.radioactiveContainerClassFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The schema type nonNegativeInteger has no upper bound, so it is carried as a String
        ''' rather than a fixed-width integer. Supply decimal digits only, for example "2" for two
        ''' containers. Nothing leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property NumberOfContainers() As String
            Get
                Return Me.numberOfContainersField
            End Get
            Set
                Me.numberOfContainersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array item is written as its own HazardousCommodities element directly under the
        ''' container, with no wrapping element. Nothing or an empty array writes no element at all.
        ''' A reply without any such element reads back as Nothing, not as an empty array, so check
        ''' for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HazardousCommodities")>  _
        Public Property HazardousCommodities() As HazardousCommodityContent()
            Get
                Return Me.hazardousCommoditiesField
            End Get
            Set
                Me.hazardousCommoditiesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One commodity inside a container. Every member is a reference type, so none needs a
    ''' Specified flag, and a property left as Nothing is simply not written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityContent
        
        Private descriptionField As HazardousCommodityDescription
        
        Private quantityField As HazardousCommodityQuantityDetail
        
        Private innerReceptaclesField() As HazardousCommodityInnerReceptacleDetail
        
        Private optionsField As HazardousCommodityOptionDetail
        
        Private radionuclideDetailField As RadionuclideDetail
        
        Private netExplosiveDetailField As NetExplosiveDetail
        
        Public Property Description() As HazardousCommodityDescription
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated InnerReceptacles elements with no wrapper. A reply with none reads back as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InnerReceptacles")>  _
        Public Property InnerReceptacles() As HazardousCommodityInnerReceptacleDetail()
            Get
                Return Me.innerReceptaclesField
            End Get
            Set
                Me.innerReceptaclesField = value
            End Set
        End Property
        
        Public Property Options() As HazardousCommodityOptionDetail
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        Public Property RadionuclideDetail() As RadionuclideDetail
            Get
                Return Me.radionuclideDetailField
            End Get
            Set
                Me.radionuclideDetailField = value
            End Set
        End Property
        
        Public Property NetExplosiveDetail() As NetExplosiveDetail
            Get
                Return Me.netExplosiveDetailField
            End Get
            Set
                Me.netExplosiveDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one commodity. Reference members are omitted when Nothing, while PackingGroup,
    ''' ReportableQuantity and Percentage are value types and are written only with their Specified
    ''' flags set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityDescription
        
        Private idField As String
        
        Private sequenceNumberField As String
        
        Private packingGroupField As HazardousCommodityPackingGroupType
        
        Private packingGroupFieldSpecified As Boolean
        
        Private packingDetailsField As HazardousCommodityPackingDetail
        
        Private reportableQuantityField As Boolean
        
        Private reportableQuantityFieldSpecified As Boolean
        
        Private properShippingNameField As String
        
        Private technicalNameField As String
        
        Private percentageField As Decimal
        
        Private percentageFieldSpecified As Boolean
        
        Private hazardClassField As String
        
        Private subsidiaryClassesField() As String
        
        Private labelTextField As String
        
        Private processingOptionsField() As HazardousCommodityDescriptionProcessingOptionType
        
        Private authorizationField As String
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Carried as a digit string because nonNegativeInteger is unbounded; "0" is a valid value
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        Public Property PackingGroup() As HazardousCommodityPackingGroupType
            Get
                Return Me.packingGroupField
            End Get
            Set
                Me.packingGroupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingGroupSpecified() As Boolean
            Get
                Return Me.packingGroupFieldSpecified
            End Get
            Set
                Me.packingGroupFieldSpecified = value
            End Set
        End Property
        
        Public Property PackingDetails() As HazardousCommodityPackingDetail
            Get
                Return Me.packingDetailsField
            End Get
            Set
                Me.packingDetailsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With ReportableQuantitySpecified True, False is written explicitly as "false". With the
        ''' flag False, no element is written at all, so the two cases produce different XML.
        ''' </summary>
        Public Property ReportableQuantity() As Boolean
            Get
                Return Me.reportableQuantityField
            End Get
            Set
                Me.reportableQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReportableQuantitySpecified() As Boolean
            Get
                Return Me.reportableQuantityFieldSpecified
            End Get
            Set
                Me.reportableQuantityFieldSpecified = value
            End Set
        End Property
        
        Public Property ProperShippingName() As String
            Get
                Return Me.properShippingNameField
            End Get
            Set
                Me.properShippingNameField = value
            End Set
        End Property
        
        Public Property TechnicalName() As String
            Get
                Return Me.technicalNameField
            End Get
            Set
                Me.technicalNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal is written with invariant formatting, so 12.5 becomes "12.5" whatever the
        ''' thread's culture. It is sent only when PercentageSpecified is True, and this class
        ''' applies no range check.
        ''' </summary>
        Public Property Percentage() As Decimal
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentageSpecified() As Boolean
            Get
                Return Me.percentageFieldSpecified
            End Get
            Set
                Me.percentageFieldSpecified = value
            End Set
        End Property
        
        Public Property HazardClass() As String
            Get
                Return Me.hazardClassField
            End Get
            Set
                Me.hazardClassField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One SubsidiaryClasses element is written per string, with no wrapper. A reply with none
        ''' reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SubsidiaryClasses")>  _
        Public Property SubsidiaryClasses() As String()
            Get
                Return Me.subsidiaryClassesField
            End Get
            Set
                Me.subsidiaryClassesField = value
            End Set
        End Property
        
        Public Property LabelText() As String
            Get
                Return Me.labelTextField
            End Get
            Set
                Me.labelTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One ProcessingOptions element is written per item, each holding the enum value's XML
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ProcessingOptions")>  _
        Public Property ProcessingOptions() As HazardousCommodityDescriptionProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set
                Me.processingOptionsField = value
            End Set
        End Property
        
        Public Property Authorization() As String
            Get
                Return Me.authorizationField
            End Get
            Set
                Me.authorizationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CargoAircraftOnly is a Boolean and needs CargoAircraftOnlySpecified to be written.
    ''' PackingInstructions is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityPackingDetail
        
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        Private packingInstructionsField As String
        
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = value
            End Set
        End Property
        
        Public Property PackingInstructions() As String
            Get
                Return Me.packingInstructionsField
            End Get
            Set
                Me.packingInstructionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This type is used both for a commodity's quantity and for each inner receptacle's quantity.
    ''' Amount and QuantityType are written only with their own flags, and Units is omitted when
    ''' Nothing. Setting Amount without QuantityTypeSpecified sends an amount with no quantity type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityQuantityDetail
        
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        Private quantityTypeField As HazardousCommodityQuantityType
        
        Private quantityTypeFieldSpecified As Boolean
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        Public Property QuantityType() As HazardousCommodityQuantityType
            Get
                Return Me.quantityTypeField
            End Get
            Set
                Me.quantityTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantityTypeSpecified() As Boolean
            Get
                Return Me.quantityTypeFieldSpecified
            End Get
            Set
                Me.quantityTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' If an item exists but Quantity is Nothing, that item still writes an empty InnerReceptacles
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityInnerReceptacleDetail
        
        Private quantityField As HazardousCommodityQuantityDetail
        
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityOptionDetail
        
        Private labelTextOptionField As HazardousCommodityLabelTextOptionType
        
        Private labelTextOptionFieldSpecified As Boolean
        
        Private customerSuppliedLabelTextField As String
        
        Public Property LabelTextOption() As HazardousCommodityLabelTextOptionType
            Get
                Return Me.labelTextOptionField
            End Get
            Set
                Me.labelTextOptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelTextOptionSpecified() As Boolean
            Get
                Return Me.labelTextOptionFieldSpecified
            End Get
            Set
                Me.labelTextOptionFieldSpecified = value
            End Set
        End Property
        
        Public Property CustomerSuppliedLabelText() As String
            Get
                Return Me.customerSuppliedLabelTextField
            End Get
            Set
                Me.customerSuppliedLabelTextField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ExceptedPackagingIsReportableQuantity and PhysicalForm are value types, so each needs its
    ''' own Specified flag. Radionuclide, Activity and ChemicalForm are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RadionuclideDetail
        
        Private radionuclideField As String
        
        Private activityField As RadionuclideActivity
        
        Private exceptedPackagingIsReportableQuantityField As Boolean
        
        Private exceptedPackagingIsReportableQuantityFieldSpecified As Boolean
        
        Private physicalFormField As PhysicalFormType
        
        Private physicalFormFieldSpecified As Boolean
        
        Private chemicalFormField As String
        
        Public Property Radionuclide() As String
            Get
                Return Me.radionuclideField
            End Get
            Set
                Me.radionuclideField = value
            End Set
        End Property
        
        Public Property Activity() As RadionuclideActivity
            Get
                Return Me.activityField
            End Get
            Set
                Me.activityField = value
            End Set
        End Property
        
        Public Property ExceptedPackagingIsReportableQuantity() As Boolean
            Get
                Return Me.exceptedPackagingIsReportableQuantityField
            End Get
            Set
                Me.exceptedPackagingIsReportableQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExceptedPackagingIsReportableQuantitySpecified() As Boolean
            Get
                Return Me.exceptedPackagingIsReportableQuantityFieldSpecified
            End Get
            Set
                Me.exceptedPackagingIsReportableQuantityFieldSpecified = value
            End Set
        End Property
        
        Public Property PhysicalForm() As PhysicalFormType
            Get
                Return Me.physicalFormField
            End Get
            Set
                Me.physicalFormField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalFormSpecified() As Boolean
            Get
                Return Me.physicalFormFieldSpecified
            End Get
            Set
                Me.physicalFormFieldSpecified = value
            End Set
        End Property
        
        Public Property ChemicalForm() As String
            Get
                Return Me.chemicalFormField
            End Get
            Set
                Me.chemicalFormField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Value and UnitOfMeasure carry separate flags. Setting only ValueSpecified sends a number
    ''' with no unit, and setting only UnitOfMeasureSpecified sends a unit with no number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RadionuclideActivity
        
        Private valueField As Decimal
        
        Private valueFieldSpecified As Boolean
        
        Private unitOfMeasureField As RadioactivityUnitOfMeasure
        
        Private unitOfMeasureFieldSpecified As Boolean
        
        ''' <summary>
        ''' In a property named Value, the lowercase value in the setter refers to the setter's
        ''' implicit parameter, not to the property, even though Visual Basic ignores case. The same
        ''' holds in CustomerReference.Value.
        ''' </summary>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
            End Set
        End Property
        
        Public Property UnitOfMeasure() As RadioactivityUnitOfMeasure
            Get
                Return Me.unitOfMeasureField
            End Get
            Set
                Me.unitOfMeasureField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitOfMeasureSpecified() As Boolean
            Get
                Return Me.unitOfMeasureFieldSpecified
            End Get
            Set
                Me.unitOfMeasureFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Type and Amount each need their own Specified flag, while Units is a String that is omitted
    ''' when Nothing. Setting Amount without Units sends a bare number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class NetExplosiveDetail
        
        Private typeField As NetExplosiveClassificationType
        
        Private typeFieldSpecified As Boolean
        
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        Public Property Type() As NetExplosiveClassificationType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Count is a nonNegativeInteger digit string, for example "4". Units is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityPackagingDetail
        
        Private countField As String
        
        Private unitsField As String
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three plain strings. Nothing omits an element, while an empty string still writes an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DangerousGoodsSignatory
        
        Private contactNameField As String
        
        Private titleField As String
        
        Private placeField As String
        
        Public Property ContactName() As String
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property Place() As String
            Get
                Return Me.placeField
            End Get
            Set
                Me.placeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TransportIndex, SurfaceReading and CriticalitySafetyIndex are Decimals, and each is written
    ''' only when its own Specified flag is True. Dimensions is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RadioactivityDetail
        
        Private transportIndexField As Decimal
        
        Private transportIndexFieldSpecified As Boolean
        
        Private surfaceReadingField As Decimal
        
        Private surfaceReadingFieldSpecified As Boolean
        
        Private criticalitySafetyIndexField As Decimal
        
        Private criticalitySafetyIndexFieldSpecified As Boolean
        
        Private dimensionsField As Dimensions
        
        Public Property TransportIndex() As Decimal
            Get
                Return Me.transportIndexField
            End Get
            Set
                Me.transportIndexField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransportIndexSpecified() As Boolean
            Get
                Return Me.transportIndexFieldSpecified
            End Get
            Set
                Me.transportIndexFieldSpecified = value
            End Set
        End Property
        
        Public Property SurfaceReading() As Decimal
            Get
                Return Me.surfaceReadingField
            End Get
            Set
                Me.surfaceReadingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SurfaceReadingSpecified() As Boolean
            Get
                Return Me.surfaceReadingFieldSpecified
            End Get
            Set
                Me.surfaceReadingFieldSpecified = value
            End Set
        End Property
        
        Public Property CriticalitySafetyIndex() As Decimal
            Get
                Return Me.criticalitySafetyIndexField
            End Get
            Set
                Me.criticalitySafetyIndexField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CriticalitySafetyIndexSpecified() As Boolean
            Get
                Return Me.criticalitySafetyIndexFieldSpecified
            End Get
            Set
                Me.criticalitySafetyIndexFieldSpecified = value
            End Set
        End Property
        
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Dimensions is shared by RequestedPackageLineItem and RadioactivityDetail. The three lengths
    ''' are whole-number strings: for example Length "12", Width "10" and Height "8", with Units set
    ''' and UnitsSpecified True. A fractional text such as "12.5" does not fit nonNegativeInteger.
    ''' Without UnitsSpecified, the numbers are sent with no unit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Dimensions
        
        Private lengthField As String
        
        Private widthField As String
        
        Private heightField As String
        
        Private unitsField As LinearUnits
        
        Private unitsFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Length() As String
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Width() As String
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Height() As String
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set
                Me.unitsFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CustomerReferenceType is written only with CustomerReferenceTypeSpecified True. Without it,
    ''' Value goes out with no reference type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomerReference
        
        Private customerReferenceTypeField As CustomerReferenceType
        
        Private customerReferenceTypeFieldSpecified As Boolean
        
        Private valueField As String
        
        Public Property CustomerReferenceType() As CustomerReferenceType
            Get
                Return Me.customerReferenceTypeField
            End Get
            Set
                Me.customerReferenceTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomerReferenceTypeSpecified() As Boolean
            Get
                Return Me.customerReferenceTypeFieldSpecified
            End Get
            Set
                Me.customerReferenceTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One package in a rate request. The count fields are strings holding XML integer types, the
    ''' value-type PhysicalPackaging needs its Specified flag, and reference members are omitted
    ''' when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RequestedPackageLineItem
        
        Private sequenceNumberField As String
        
        Private groupNumberField As String
        
        Private groupPackageCountField As String
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        Private insuredValueField As Money
        
        Private weightField As Weight
        
        Private dimensionsField As Dimensions
        
        Private physicalPackagingField As PhysicalPackagingType
        
        Private physicalPackagingFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemDescriptionForClearanceField As String
        
        Private customerReferencesField() As CustomerReference
        
        Private specialServicesRequestedField As PackageSpecialServicesRequested
        
        Private contentRecordsField() As ContentRecord
        
        ''' <summary>
        ''' positiveInteger excludes zero, so the value must be "1" or more, for example "1" for the
        ''' first package. This differs from the nonNegativeInteger SequenceNumber of a commodity
        ''' description, which accepts "0".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger digit string; "0" is allowed.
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
        
        ''' <summary>
        ''' nonNegativeInteger digit string, for example "3" for three packages in the group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupPackageCount() As String
            Get
                Return Me.groupPackageCountField
            End Get
            Set
                Me.groupPackageCountField = value
            End Set
        End Property
        
        Public Property VariableHandlingChargeDetail() As VariableHandlingChargeDetail
            Get
                Return Me.variableHandlingChargeDetailField
            End Get
            Set
                Me.variableHandlingChargeDetailField = value
            End Set
        End Property
        
        Public Property InsuredValue() As Money
            Get
                Return Me.insuredValueField
            End Get
            Set
                Me.insuredValueField = value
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
        
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        Public Property PhysicalPackaging() As PhysicalPackagingType
            Get
                Return Me.physicalPackagingField
            End Get
            Set
                Me.physicalPackagingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalPackagingSpecified() As Boolean
            Get
                Return Me.physicalPackagingFieldSpecified
            End Get
            Set
                Me.physicalPackagingFieldSpecified = value
            End Set
        End Property
        
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
            End Set
        End Property
        
        Public Property ItemDescriptionForClearance() As String
            Get
                Return Me.itemDescriptionForClearanceField
            End Get
            Set
                Me.itemDescriptionForClearanceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One CustomerReferences element is written per item, with no wrapper. A reply with none
        ''' reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property
        
        Public Property SpecialServicesRequested() As PackageSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One ContentRecords element is written per item, with no wrapper. A reply with none reads
        ''' back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ContentRecords")>  _
        Public Property ContentRecords() As ContentRecord()
            Get
                Return Me.contentRecordsField
            End Get
            Set
                Me.contentRecordsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' FixedValue is omitted when Nothing. PercentValue, RateElementBasis and RateTypeBasis each
    ''' depend on their own flag, so any combination of them can be sent, and this class does not
    ''' check which combination makes sense.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class VariableHandlingChargeDetail
        
        Private fixedValueField As Money
        
        Private percentValueField As Decimal
        
        Private percentValueFieldSpecified As Boolean
        
        Private rateElementBasisField As RateElementBasisType
        
        Private rateElementBasisFieldSpecified As Boolean
        
        Private rateTypeBasisField As RateTypeBasisType
        
        Private rateTypeBasisFieldSpecified As Boolean
        
        Public Property FixedValue() As Money
            Get
                Return Me.fixedValueField
            End Get
            Set
                Me.fixedValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written with invariant formatting, for example 7.5 as "7.5", and only when
        ''' PercentValueSpecified is True.
        ''' </summary>
        Public Property PercentValue() As Decimal
            Get
                Return Me.percentValueField
            End Get
            Set
                Me.percentValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentValueSpecified() As Boolean
            Get
                Return Me.percentValueFieldSpecified
            End Get
            Set
                Me.percentValueFieldSpecified = value
            End Set
        End Property
        
        Public Property RateElementBasis() As RateElementBasisType
            Get
                Return Me.rateElementBasisField
            End Get
            Set
                Me.rateElementBasisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateElementBasisSpecified() As Boolean
            Get
                Return Me.rateElementBasisFieldSpecified
            End Get
            Set
                Me.rateElementBasisFieldSpecified = value
            End Set
        End Property
        
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set
                Me.rateTypeBasisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Format and CustomText are reference members, and each is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ReturnInstructionsDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customTextField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        Public Property CustomText() As String
            Get
                Return Me.customTextField
            End Get
            Set
                Me.customTextField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ImageType, StockType and ProvideInstructions are value types, so each needs its Specified
    ''' flag. Dispositions, TopOfPageOffset and Localization are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentFormat
        
        Private dispositionsField() As ShippingDocumentDispositionDetail
        
        Private topOfPageOffsetField As LinearMeasure
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private stockTypeField As ShippingDocumentStockType
        
        Private stockTypeFieldSpecified As Boolean
        
        Private provideInstructionsField As Boolean
        
        Private provideInstructionsFieldSpecified As Boolean
        
        Private optionsRequestedField() As DocumentFormatOptionType
        
        Private localizationField As Localization
        
        ''' <summary>
        ''' One Dispositions element is written per item, with no wrapper, unlike OptionsRequested
        ''' below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Dispositions")>  _
        Public Property Dispositions() As ShippingDocumentDispositionDetail()
            Get
                Return Me.dispositionsField
            End Get
            Set
                Me.dispositionsField = value
            End Set
        End Property
        
        Public Property TopOfPageOffset() As LinearMeasure
            Get
                Return Me.topOfPageOffsetField
            End Get
            Set
                Me.topOfPageOffsetField = value
            End Set
        End Property
        
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set
                Me.imageTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set
                Me.imageTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property StockType() As ShippingDocumentStockType
            Get
                Return Me.stockTypeField
            End Get
            Set
                Me.stockTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StockTypeSpecified() As Boolean
            Get
                Return Me.stockTypeFieldSpecified
            End Get
            Set
                Me.stockTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' With ProvideInstructionsSpecified True, False is written as "false". With the flag
        ''' False, no element is written.
        ''' </summary>
        Public Property ProvideInstructions() As Boolean
            Get
                Return Me.provideInstructionsField
            End Get
            Set
                Me.provideInstructionsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProvideInstructionsSpecified() As Boolean
            Get
                Return Me.provideInstructionsFieldSpecified
            End Get
            Set
                Me.provideInstructionsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other arrays in these types, this one is wrapped: one OptionsRequested
        ''' element holds one Options child per item. Nothing omits the wrapper, while an empty
        ''' array writes an empty OptionsRequested element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property OptionsRequested() As DocumentFormatOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set
                Me.optionsRequestedField = value
            End Set
        End Property
        
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set
                Me.localizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' All types in this file share the rate namespace in XmlTypeAttribute. XmlSerializer matches
    ''' elements by name and namespace, so changing the namespace on one type stops its elements
    ''' from matching. Property names are also the element names, so renaming a property renames its
    ''' element in the XML.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExportDeclarationDetail
        
        ''' <summary>
        ''' The element is named DocumentFormat here, but CommercialInvoiceDetail names the same
        ''' kind of value Format. The classes look alike, but their XML is not interchangeable.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' XmlElementAttribute flattens this array: each entry becomes its own CustomerImageUsages
        ''' element directly under this one, with no wrapper. Both Nothing and a zero-length array
        ''' write no element.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage
        
        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set
                Me.documentFormatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                ' The setter keeps the caller's array reference without copying it, so later
                ' changes to that array appear in the next serialization.
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomDocumentDetail
        
        ''' <summary>
        ''' One custom document. ShippingDocumentSpecification holds arrays of these for both its
        ''' package and shipment lists.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        ''' <summary>
        ''' An enum field cannot be Nothing, so this flag decides whether LabelPrintingOrientation
        ''' is written at all. While it is False the element is left out, whatever the enum holds,
        ''' including its default member. Setting LabelPrintingOrientation does not set this flag.
        ''' When reading, the serializer sets it True only if the element was present.
        ''' </summary>
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        Private labelRotationField As LabelRotationType
        
        ''' <summary>
        ''' This is the same rule for LabelRotation. Each value has its own flag, so setting one
        ''' flag never sends the other value.
        ''' </summary>
        Private labelRotationFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Nothing string leaves the element out, while an empty string writes an empty
        ''' SpecificationId element. These two go out differently.
        ''' </summary>
        Private specificationIdField As String
        
        ''' <summary>
        ''' If Nothing, no CustomContent element is written. When set, its members follow their own
        ''' omission rules.
        ''' </summary>
        Private customContentField As CustomLabelDetail
        
        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set
                Me.labelPrintingOrientationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set
                Me.labelRotationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set
                Me.labelRotationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecificationId() As String
            Get
                Return Me.specificationIdField
            End Get
            Set
                Me.specificationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set
                Me.customContentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CommercialInvoiceDetail
        
        ''' <summary>
        ''' The element name here is Format, not DocumentFormat as in ExportDeclarationDetail and
        ''' CertificateOfOriginDetail.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' This array is flattened like the one in ExportDeclarationDetail: one CustomerImageUsages
        ''' element per entry, and nothing for Nothing or empty.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage
        
        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CertificateOfOriginDetail
        
        Private documentFormatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set
                Me.documentFormatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentSpecification
        
        ''' <summary>
        ''' Each member of ShippingDocumentSpecification starts as Nothing and is left out of the
        ''' XML while it stays Nothing. Only the details the caller fills in are sent.
        ''' ShippingDocumentTypes is flattened into repeated elements, and a duplicate entry is
        ''' written twice, exactly as given.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType
        
        Private certificateOfOriginField As CertificateOfOriginDetail
        
        Private commercialInvoiceDetailField As CommercialInvoiceDetail
        
        ''' <summary>
        ''' Both arrays hold CustomDocumentDetail but serialize under different element names. The
        ''' list an entry is placed in decides whether it goes out as CustomPackageDocumentDetail or
        ''' CustomShipmentDocumentDetail.
        ''' </summary>
        Private customPackageDocumentDetailField() As CustomDocumentDetail
        
        Private customShipmentDocumentDetailField() As CustomDocumentDetail
        
        Private exportDeclarationDetailField As ExportDeclarationDetail
        
        Private generalAgencyAgreementDetailField As GeneralAgencyAgreementDetail
        
        Private naftaCertificateOfOriginDetailField As NaftaCertificateOfOriginDetail
        
        ''' <summary>
        ''' The member name Op900Detail is used as it stands for both the element and the type.
        ''' </summary>
        Private op900DetailField As Op900Detail
        
        Private dangerousGoodsShippersDeclarationDetailField As DangerousGoodsShippersDeclarationDetail
        
        Private freightAddressLabelDetailField As FreightAddressLabelDetail
        
        Private returnInstructionsDetailField As ReturnInstructionsDetail
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShippingDocumentTypes")>  _
        Public Property ShippingDocumentTypes() As RequestedShippingDocumentType()
            Get
                Return Me.shippingDocumentTypesField
            End Get
            Set
                Me.shippingDocumentTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CertificateOfOrigin() As CertificateOfOriginDetail
            Get
                Return Me.certificateOfOriginField
            End Get
            Set
                Me.certificateOfOriginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommercialInvoiceDetail() As CommercialInvoiceDetail
            Get
                Return Me.commercialInvoiceDetailField
            End Get
            Set
                Me.commercialInvoiceDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomPackageDocumentDetail")>  _
        Public Property CustomPackageDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customPackageDocumentDetailField
            End Get
            Set
                Me.customPackageDocumentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomShipmentDocumentDetail")>  _
        Public Property CustomShipmentDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customShipmentDocumentDetailField
            End Get
            Set
                Me.customShipmentDocumentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportDeclarationDetail() As ExportDeclarationDetail
            Get
                Return Me.exportDeclarationDetailField
            End Get
            Set
                Me.exportDeclarationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GeneralAgencyAgreementDetail() As GeneralAgencyAgreementDetail
            Get
                Return Me.generalAgencyAgreementDetailField
            End Get
            Set
                Me.generalAgencyAgreementDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NaftaCertificateOfOriginDetail() As NaftaCertificateOfOriginDetail
            Get
                Return Me.naftaCertificateOfOriginDetailField
            End Get
            Set
                Me.naftaCertificateOfOriginDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Op900Detail() As Op900Detail
            Get
                Return Me.op900DetailField
            End Get
            Set
                Me.op900DetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DangerousGoodsShippersDeclarationDetail() As DangerousGoodsShippersDeclarationDetail
            Get
                Return Me.dangerousGoodsShippersDeclarationDetailField
            End Get
            Set
                Me.dangerousGoodsShippersDeclarationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightAddressLabelDetail() As FreightAddressLabelDetail
            Get
                Return Me.freightAddressLabelDetailField
            End Get
            Set
                Me.freightAddressLabelDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnInstructionsDetail() As ReturnInstructionsDetail
            Get
                Return Me.returnInstructionsDetailField
            End Get
            Set
                Me.returnInstructionsDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class AdditionalLabelsDetail
        
        ''' <summary>
        ''' Type is only written while TypeSpecified is True; otherwise only Count can appear.
        ''' </summary>
        Private typeField As AdditionalLabelsType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Count is held as a String, so the setter does no numeric check and no .NET integer range
        ''' applies. The nonNegativeInteger schema type expects digits from "0" upward, such as "0"
        ''' or "3"; "-1" or "three" fall outside it. Nothing leaves the element out.
        ''' </summary>
        Private countField As String
        
        '''<remarks/>
        Public Property Type() As AdditionalLabelsType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class RegulatoryLabelContentDetail
        
        ''' <summary>
        ''' As in AdditionalLabelsDetail, Type is sent only while TypeSpecified is True.
        ''' </summary>
        Private typeField As RegulatoryLabelType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' GenerationOptions is flattened: one GenerationOptions element per entry, written in
        ''' array order, with duplicates kept.
        ''' </summary>
        Private generationOptionsField() As CustomerSpecifiedLabelGenerationOptionType
        
        '''<remarks/>
        Public Property Type() As RegulatoryLabelType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GenerationOptions")>  _
        Public Property GenerationOptions() As CustomerSpecifiedLabelGenerationOptionType()
            Get
                Return Me.generationOptionsField
            End Get
            Set
                Me.generationOptionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' ZoneNumber is a String carrying a positiveInteger, so the smallest value in range is
        ''' "1". A value of "0" is outside the schema type even though the setter accepts it.
        ''' </summary>
        Private zoneNumberField As String
        
        ''' <summary>
        ''' Header, DataField and LiteralValue are independent strings. Each is written only when it
        ''' is not Nothing, and the class does not require any particular combination.
        ''' </summary>
        Private headerField As String
        
        Private dataFieldField As String
        
        Private literalValueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ZoneNumber() As String
            Get
                Return Me.zoneNumberField
            End Get
            Set
                Me.zoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Header() As String
            Get
                Return Me.headerField
            End Get
            Set
                Me.headerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataField() As String
            Get
                Return Me.dataFieldField
            End Get
            Set
                Me.dataFieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LiteralValue() As String
            Get
                Return Me.literalValueField
            End Get
            Set
                Me.literalValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomerSpecifiedLabelDetail
        
        ''' <summary>
        ''' CustomerSpecifiedLabelDetail groups optional label customisations. Every reference
        ''' member is left out while Nothing, and the two enum members are left out while their
        ''' flags are False.
        ''' </summary>
        Private docTabContentField As DocTabContent
        
        Private customContentPositionField As RelativeVerticalPositionType
        
        ''' <summary>
        ''' CustomContentPosition is sent only when this flag is True. Setting CustomContent alone
        ''' does not send a position.
        ''' </summary>
        Private customContentPositionFieldSpecified As Boolean
        
        Private customContentField As CustomLabelDetail
        
        ''' <summary>
        ''' ConfigurableReferenceEntries is flattened: one ConfigurableReferenceEntries element per
        ''' entry, in array order.
        ''' </summary>
        Private configurableReferenceEntriesField() As ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' Each enum value in MaskedData becomes its own MaskedData element. A Nothing or
        ''' zero-length array sends none.
        ''' </summary>
        Private maskedDataField() As LabelMaskableDataType
        
        Private secondaryBarcodeField As SecondaryBarcodeType
        
        ''' <summary>
        ''' SecondaryBarcode is written only while this flag is True. Its default enum value is
        ''' never sent by accident while the flag stays False.
        ''' </summary>
        Private secondaryBarcodeFieldSpecified As Boolean
        
        Private termsAndConditionsLocalizationField As Localization
        
        ''' <summary>
        ''' RegulatoryLabels and AdditionalLabels are both flattened into repeated elements named
        ''' after the property.
        ''' </summary>
        Private regulatoryLabelsField() As RegulatoryLabelContentDetail
        
        Private additionalLabelsField() As AdditionalLabelsDetail
        
        ''' <summary>
        ''' This count is a nonNegativeInteger held as a String, the same rule as
        ''' AdditionalLabelsDetail.Count: digits from "0" up, and Nothing leaves it out.
        ''' </summary>
        Private airWaybillSuppressionCountField As String
        
        '''<remarks/>
        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set
                Me.docTabContentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomContentPosition() As RelativeVerticalPositionType
            Get
                Return Me.customContentPositionField
            End Get
            Set
                Me.customContentPositionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomContentPositionSpecified() As Boolean
            Get
                Return Me.customContentPositionFieldSpecified
            End Get
            Set
                Me.customContentPositionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set
                Me.customContentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ConfigurableReferenceEntries")>  _
        Public Property ConfigurableReferenceEntries() As ConfigurableLabelReferenceEntry()
            Get
                Return Me.configurableReferenceEntriesField
            End Get
            Set
                Me.configurableReferenceEntriesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MaskedData")>  _
        Public Property MaskedData() As LabelMaskableDataType()
            Get
                Return Me.maskedDataField
            End Get
            Set
                Me.maskedDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SecondaryBarcode() As SecondaryBarcodeType
            Get
                Return Me.secondaryBarcodeField
            End Get
            Set
                Me.secondaryBarcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SecondaryBarcodeSpecified() As Boolean
            Get
                Return Me.secondaryBarcodeFieldSpecified
            End Get
            Set
                Me.secondaryBarcodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TermsAndConditionsLocalization() As Localization
            Get
                Return Me.termsAndConditionsLocalizationField
            End Get
            Set
                Me.termsAndConditionsLocalizationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RegulatoryLabels")>  _
        Public Property RegulatoryLabels() As RegulatoryLabelContentDetail()
            Get
                Return Me.regulatoryLabelsField
            End Get
            Set
                Me.regulatoryLabelsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalLabels")>  _
        Public Property AdditionalLabels() As AdditionalLabelsDetail()
            Get
                Return Me.additionalLabelsField
            End Get
            Set
                Me.additionalLabelsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property AirWaybillSuppressionCount() As String
            Get
                Return Me.airWaybillSuppressionCountField
            End Get
            Set
                Me.airWaybillSuppressionCountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class LabelSpecification
        
        ''' <summary>
        ''' LabelSpecification pairs each of its six enum settings with its own Specified flag. For
        ''' example, setting ImageType and ImageTypeSpecified = True sends only ImageType; the other
        ''' five are left out even though their fields hold default values. An enum value that is
        ''' not a defined member makes XmlSerializer fail when writing.
        ''' </summary>
        Private labelFormatTypeField As LabelFormatType
        
        Private labelFormatTypeFieldSpecified As Boolean
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private labelStockTypeField As LabelStockType
        
        Private labelStockTypeFieldSpecified As Boolean
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        Private labelRotationField As LabelRotationType
        
        Private labelRotationFieldSpecified As Boolean
        
        Private labelOrderField As LabelOrderType
        
        Private labelOrderFieldSpecified As Boolean
        
        ''' <summary>
        ''' PrintedLabelOrigin and CustomerSpecifiedDetail are references: Nothing leaves them out,
        ''' and no flag is involved.
        ''' </summary>
        Private printedLabelOriginField As ContactAndAddress
        
        Private customerSpecifiedDetailField As CustomerSpecifiedLabelDetail
        
        '''<remarks/>
        Public Property LabelFormatType() As LabelFormatType
            Get
                Return Me.labelFormatTypeField
            End Get
            Set
                Me.labelFormatTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelFormatTypeSpecified() As Boolean
            Get
                Return Me.labelFormatTypeFieldSpecified
            End Get
            Set
                Me.labelFormatTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set
                Me.imageTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set
                Me.imageTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelStockType() As LabelStockType
            Get
                Return Me.labelStockTypeField
            End Get
            Set
                Me.labelStockTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelStockTypeSpecified() As Boolean
            Get
                Return Me.labelStockTypeFieldSpecified
            End Get
            Set
                Me.labelStockTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set
                Me.labelPrintingOrientationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set
                Me.labelRotationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set
                Me.labelRotationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelOrder() As LabelOrderType
            Get
                Return Me.labelOrderField
            End Get
            Set
                Me.labelOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelOrderSpecified() As Boolean
            Get
                Return Me.labelOrderFieldSpecified
            End Get
            Set
                Me.labelOrderFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrintedLabelOrigin() As ContactAndAddress
            Get
                Return Me.printedLabelOriginField
            End Get
            Set
                Me.printedLabelOriginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerSpecifiedDetail() As CustomerSpecifiedLabelDetail
            Get
                Return Me.customerSpecifiedDetailField
            End Get
            Set
                Me.customerSpecifiedDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class SmartPostShipmentDetail
        
        ''' <summary>
        ''' Unlike the flattened arrays, XmlArrayItemAttribute wraps this array. One
        ''' ProcessingOptionsRequested element holds an Options child per entry. Nothing writes no
        ''' wrapper, while a zero-length array writes an empty wrapper. IsNullable:=false means
        ''' entries are not written with xsi:nil.
        ''' </summary>
        Private processingOptionsRequestedField() As SmartPostShipmentProcessingOptionType
        
        Private indiciaField As SmartPostIndiciaType
        
        ''' <summary>
        ''' Indicia is sent only while IndiciaSpecified is True. AncillaryEndorsement has its own
        ''' flag and is not tied to this one.
        ''' </summary>
        Private indiciaFieldSpecified As Boolean
        
        Private ancillaryEndorsementField As SmartPostAncillaryEndorsementType
        
        Private ancillaryEndorsementFieldSpecified As Boolean
        
        ''' <summary>
        ''' HubId and CustomerManifestId are plain strings. Nothing leaves each one out, and an
        ''' empty string writes an empty element.
        ''' </summary>
        Private hubIdField As String
        
        Private customerManifestIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property ProcessingOptionsRequested() As SmartPostShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsRequestedField
            End Get
            Set
                Me.processingOptionsRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Indicia() As SmartPostIndiciaType
            Get
                Return Me.indiciaField
            End Get
            Set
                Me.indiciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IndiciaSpecified() As Boolean
            Get
                Return Me.indiciaFieldSpecified
            End Get
            Set
                Me.indiciaFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AncillaryEndorsement() As SmartPostAncillaryEndorsementType
            Get
                Return Me.ancillaryEndorsementField
            End Get
            Set
                Me.ancillaryEndorsementField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AncillaryEndorsementSpecified() As Boolean
            Get
                Return Me.ancillaryEndorsementFieldSpecified
            End Get
            Set
                Me.ancillaryEndorsementFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HubId() As String
            Get
                Return Me.hubIdField
            End Get
            Set
                Me.hubIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerManifestId() As String
            Get
                Return Me.customerManifestIdField
            End Get
            Set
                Me.customerManifestIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PickupDetail
        
        ''' <summary>
        ''' A Date cannot be Nothing, and its default is the minimum DateTime. While this flag is
        ''' False, ReadyDateTime is left out rather than sending that default. The value is written
        ''' as xs:dateTime, and its Kind sets the offset: Utc writes a trailing Z, Local writes the
        ''' machine's offset, and Unspecified writes none. For example, a Local 14:00 on a machine
        ''' at UTC-05:00 goes out as 14:00:00-05:00.
        ''' </summary>
        Private readyDateTimeField As Date
        
        Private readyDateTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' LatestPickupDateTime has its own flag and the same Kind rule. Nothing here checks that
        ''' it falls after ReadyDateTime.
        ''' </summary>
        Private latestPickupDateTimeField As Date
        
        Private latestPickupDateTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing leaves CourierInstructions out, and the text is sent as given.
        ''' </summary>
        Private courierInstructionsField As String
        
        ''' <summary>
        ''' RequestType and RequestSource each need their own flag set to True before they are
        ''' written.
        ''' </summary>
        Private requestTypeField As PickupRequestType
        
        Private requestTypeFieldSpecified As Boolean
        
        Private requestSourceField As PickupRequestSourceType
        
        Private requestSourceFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property ReadyDateTime() As Date
            Get
                Return Me.readyDateTimeField
            End Get
            Set
                Me.readyDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReadyDateTimeSpecified() As Boolean
            Get
                Return Me.readyDateTimeFieldSpecified
            End Get
            Set
                Me.readyDateTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LatestPickupDateTime() As Date
            Get
                Return Me.latestPickupDateTimeField
            End Get
            Set
                Me.latestPickupDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LatestPickupDateTimeSpecified() As Boolean
            Get
                Return Me.latestPickupDateTimeFieldSpecified
            End Get
            Set
                Me.latestPickupDateTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CourierInstructions() As String
            Get
                Return Me.courierInstructionsField
            End Get
            Set
                Me.courierInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestType() As PickupRequestType
            Get
                Return Me.requestTypeField
            End Get
            Set
                Me.requestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTypeSpecified() As Boolean
            Get
                Return Me.requestTypeFieldSpecified
            End Get
            Set
                Me.requestTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestSource() As PickupRequestSourceType
            Get
                Return Me.requestSourceField
            End Get
            Set
                Me.requestSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestSourceSpecified() As Boolean
            Get
                Return Me.requestSourceFieldSpecified
            End Get
            Set
                Me.requestSourceFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class DestinationControlDetail
        
        ''' <summary>
        ''' StatementTypes is flattened into one StatementTypes element per entry. A Nothing or
        ''' empty array sends none.
        ''' </summary>
        Private statementTypesField() As DestinationControlStatementType
        
        ''' <summary>
        ''' DestinationCountries is a single String, not an array, so whatever it holds goes out as
        ''' the text of one element.
        ''' </summary>
        Private destinationCountriesField As String
        
        Private endUserField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("StatementTypes")>  _
        Public Property StatementTypes() As DestinationControlStatementType()
            Get
                Return Me.statementTypesField
            End Get
            Set
                Me.statementTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationCountries() As String
            Get
                Return Me.destinationCountriesField
            End Get
            Set
                Me.destinationCountriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EndUser() As String
            Get
                Return Me.endUserField
            End Get
            Set
                Me.endUserField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExportDetail
        
        ''' <summary>
        ''' B13AFilingOption is written only while this flag is True. The string members and
        ''' DestinationControlDetail are left out only when they are Nothing.
        ''' </summary>
        Private b13AFilingOptionField As B13AFilingOptionType
        
        Private b13AFilingOptionFieldSpecified As Boolean
        
        Private exportComplianceStatementField As String
        
        Private permitNumberField As String
        
        ''' <summary>
        ''' If DestinationControlDetail is Nothing, none of its statement types, countries or end
        ''' user are sent.
        ''' </summary>
        Private destinationControlDetailField As DestinationControlDetail
        
        '''<remarks/>
        Public Property B13AFilingOption() As B13AFilingOptionType
            Get
                Return Me.b13AFilingOptionField
            End Get
            Set
                Me.b13AFilingOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property B13AFilingOptionSpecified() As Boolean
            Get
                Return Me.b13AFilingOptionFieldSpecified
            End Get
            Set
                Me.b13AFilingOptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportComplianceStatement() As String
            Get
                Return Me.exportComplianceStatementField
            End Get
            Set
                Me.exportComplianceStatementField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermitNumber() As String
            Get
                Return Me.permitNumberField
            End Get
            Set
                Me.permitNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationControlDetail() As DestinationControlDetail
            Get
                Return Me.destinationControlDetailField
            End Get
            Set
                Me.destinationControlDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class NaftaCommodityDetail
        
        ''' <summary>
        ''' NaftaCommodityDetail has three enum settings with independent flags. Each one must be
        ''' set True for its value to appear, and ProducerId and NetCostDateRange are left out only
        ''' when they are Nothing.
        ''' </summary>
        Private preferenceCriterionField As NaftaPreferenceCriterionCode
        
        Private preferenceCriterionFieldSpecified As Boolean
        
        Private producerDeterminationField As NaftaProducerDeterminationCode
        
        Private producerDeterminationFieldSpecified As Boolean
        
        Private producerIdField As String
        
        Private netCostMethodField As NaftaNetCostMethodCode
        
        Private netCostMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' If NetCostDateRange is Nothing, no range is sent. That holds even when NetCostMethod is
        ''' specified, because this class links neither to the other.
        ''' </summary>
        Private netCostDateRangeField As DateRange
        
        '''<remarks/>
        Public Property PreferenceCriterion() As NaftaPreferenceCriterionCode
            Get
                Return Me.preferenceCriterionField
            End Get
            Set
                Me.preferenceCriterionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PreferenceCriterionSpecified() As Boolean
            Get
                Return Me.preferenceCriterionFieldSpecified
            End Get
            Set
                Me.preferenceCriterionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProducerDetermination() As NaftaProducerDeterminationCode
            Get
                Return Me.producerDeterminationField
            End Get
            Set
                Me.producerDeterminationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProducerDeterminationSpecified() As Boolean
            Get
                Return Me.producerDeterminationFieldSpecified
            End Get
            Set
                Me.producerDeterminationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProducerId() As String
            Get
                Return Me.producerIdField
            End Get
            Set
                Me.producerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetCostMethod() As NaftaNetCostMethodCode
            Get
                Return Me.netCostMethodField
            End Get
            Set
                Me.netCostMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NetCostMethodSpecified() As Boolean
            Get
                Return Me.netCostMethodFieldSpecified
            End Get
            Set
                Me.netCostMethodFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetCostDateRange() As DateRange
            Get
                Return Me.netCostDateRangeField
            End Get
            Set
                Me.netCostDateRangeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EdtExciseCondition
        
        ''' <summary>
        ''' EdtExciseCondition holds two free strings with no check on their content. Each is left
        ''' out when it is Nothing.
        ''' </summary>
        Private categoryField As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Measure
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so QuantitySpecified alone decides whether Quantity is
        ''' sent. With the flag False, even 12.5D is left out. With the flag True and Quantity at
        ''' 0D, a 0 is written, so "no quantity" and "zero" differ only by the flag.
        ''' </summary>
        Private quantityField As Decimal
        
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Units is independent of the quantity flag. It is written whenever it is not Nothing,
        ''' even when Quantity is left out.
        ''' </summary>
        Private unitsField As String
        
        '''<remarks/>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Commodity describes one kind of goods in a shipment, and it is sent inside
    ''' CustomsClearanceDetail.Commodities. The XmlType namespace decides the namespace of every
    ''' element this class writes, so changing it changes what the service receives. Serializable
    ''' lets binary formatters copy the private fields, including the Specified flags.
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code")
    ''' keeps Visual Studio from opening the file in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Commodity
        
        ''' <summary>
        ''' Reference-typed fields start as Nothing. XmlSerializer writes no element for a member
        ''' that is Nothing, so any field left unset is simply absent from the request.
        ''' XmlSerializer writes elements in member order, so moving a property moves its element
        ''' within the sequence.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' NumberOfPieces is a String because its XML type is xsd:nonNegativeInteger, which has no
        ''' upper bound. The text is written as given, so it should be plain digits such as "4",
        ''' never "-1" or "4.0".
        ''' </summary>
        Private numberOfPiecesField As String
        
        Private descriptionField As String
        
        Private countryOfManufactureField As String
        
        Private harmonizedCodeField As String
        
        Private weightField As Weight
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so only QuantitySpecified decides whether Quantity is sent.
        ''' </summary>
        Private quantityField As Decimal
        
        ''' <summary>
        ''' The setters never touch this flag. Setting Quantity to 5 alone sends nothing. Setting
        ''' the flag to True without a quantity sends 0.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        Private quantityUnitsField As String
        
        ''' <summary>
        ''' Each array item becomes its own AdditionalMeasures element directly under Commodity,
        ''' with no wrapping element. A Nothing array and an empty array both write nothing.
        ''' </summary>
        Private additionalMeasuresField() As Measure
        
        Private unitPriceField As Money
        
        Private customsValueField As Money
        
        ''' <summary>
        ''' Like AdditionalMeasures, each condition is written as a separate ExciseConditions
        ''' element with no wrapper.
        ''' </summary>
        Private exciseConditionsField() As EdtExciseCondition
        
        Private exportLicenseNumberField As String
        
        ''' <summary>
        ''' The xsd:date type writes only the calendar date; the time of day in this DateTime is
        ''' dropped.
        ''' </summary>
        Private exportLicenseExpirationDateField As System.DateTime
        
        ''' <summary>
        ''' If this flag is True but no date was assigned, the field still holds DateTime.MinValue,
        ''' and that value is written.
        ''' </summary>
        Private exportLicenseExpirationDateFieldSpecified As Boolean
        
        Private cIMarksAndNumbersField As String
        
        Private partNumberField As String
        
        Private naftaDetailField As NaftaCommodityDetail
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property NumberOfPieces() As String
            Get
                Return Me.numberOfPiecesField
            End Get
            Set
                Me.numberOfPiecesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryOfManufacture() As String
            Get
                Return Me.countryOfManufactureField
            End Get
            Set
                Me.countryOfManufactureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HarmonizedCode() As String
            Get
                Return Me.harmonizedCodeField
            End Get
            Set
                Me.harmonizedCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                ' This setter leaves QuantitySpecified unchanged; set the flag as well, or the
                ' value is dropped on serialization.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the
                ' "<member>Specified" naming convention. When reading XML, it sets the flag to
                ' True if the element was present.
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QuantityUnits() As String
            Get
                Return Me.quantityUnitsField
            End Get
            Set
                Me.quantityUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalMeasures")>  _
        Public Property AdditionalMeasures() As Measure()
            Get
                Return Me.additionalMeasuresField
            End Get
            Set
                Me.additionalMeasuresField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UnitPrice() As Money
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ExciseConditions")>  _
        Public Property ExciseConditions() As EdtExciseCondition()
            Get
                Return Me.exciseConditionsField
            End Get
            Set
                Me.exciseConditionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportLicenseNumber() As String
            Get
                Return Me.exportLicenseNumberField
            End Get
            Set
                Me.exportLicenseNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExportLicenseExpirationDate() As System.DateTime
            Get
                Return Me.exportLicenseExpirationDateField
            End Get
            Set
                Me.exportLicenseExpirationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExportLicenseExpirationDateSpecified() As Boolean
            Get
                Return Me.exportLicenseExpirationDateFieldSpecified
            End Get
            Set
                Me.exportLicenseExpirationDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CIMarksAndNumbers() As String
            Get
                Return Me.cIMarksAndNumbersField
            End Get
            Set
                Me.cIMarksAndNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NaftaDetail() As NaftaCommodityDetail
            Get
                Return Me.naftaDetailField
            End Get
            Set
                Me.naftaDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CommercialInvoice
        
        ''' <summary>
        ''' CommercialInvoice holds the invoice-level charges and statements sent with
        ''' CustomsClearanceDetail. Each entry in Comments becomes its own Comments element with no
        ''' wrapper, so two strings give two sibling elements.
        ''' </summary>
        Private commentsField() As String
        
        Private freightChargeField As Money
        
        Private taxesOrMiscellaneousChargeField As Money
        
        ''' <summary>
        ''' An enum field that was never assigned holds its zero value. That value would be written
        ''' as a real choice if TaxesOrMiscellaneousChargeTypeSpecified were True, so set the enum
        ''' and the flag together.
        ''' </summary>
        Private taxesOrMiscellaneousChargeTypeField As TaxesOrMiscellaneousChargeType
        
        Private taxesOrMiscellaneousChargeTypeFieldSpecified As Boolean
        
        Private packingCostsField As Money
        
        Private handlingCostsField As Money
        
        Private specialInstructionsField As String
        
        Private declarationStatementField As String
        
        Private paymentTermsField As String
        
        ''' <summary>
        ''' Purpose follows the same rule: without PurposeSpecified set to True, no Purpose element
        ''' is written, whatever the field holds.
        ''' </summary>
        Private purposeField As PurposeOfShipmentType
        
        Private purposeFieldSpecified As Boolean
        
        Private originatorNameField As String
        
        Private termsOfSaleField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Comments")>  _
        Public Property Comments() As String()
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightCharge() As Money
            Get
                Return Me.freightChargeField
            End Get
            Set
                Me.freightChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxesOrMiscellaneousCharge() As Money
            Get
                Return Me.taxesOrMiscellaneousChargeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxesOrMiscellaneousChargeType() As TaxesOrMiscellaneousChargeType
            Get
                Return Me.taxesOrMiscellaneousChargeTypeField
            End Get
            Set
                ' Assigning the type does not set TaxesOrMiscellaneousChargeTypeSpecified.
                Me.taxesOrMiscellaneousChargeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxesOrMiscellaneousChargeTypeSpecified() As Boolean
            Get
                Return Me.taxesOrMiscellaneousChargeTypeFieldSpecified
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackingCosts() As Money
            Get
                Return Me.packingCostsField
            End Get
            Set
                Me.packingCostsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HandlingCosts() As Money
            Get
                Return Me.handlingCostsField
            End Get
            Set
                Me.handlingCostsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialInstructions() As String
            Get
                Return Me.specialInstructionsField
            End Get
            Set
                Me.specialInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeclarationStatement() As String
            Get
                Return Me.declarationStatementField
            End Get
            Set
                Me.declarationStatementField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentTerms() As String
            Get
                Return Me.paymentTermsField
            End Get
            Set
                Me.paymentTermsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Purpose() As PurposeOfShipmentType
            Get
                Return Me.purposeField
            End Get
            Set
                ' Assigning Purpose does not set PurposeSpecified.
                Me.purposeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PurposeSpecified() As Boolean
            Get
                Return Me.purposeFieldSpecified
            End Get
            Set
                Me.purposeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginatorName() As String
            Get
                Return Me.originatorNameField
            End Get
            Set
                Me.originatorNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TermsOfSale() As String
            Get
                Return Me.termsOfSaleField
            End Get
            Set
                Me.termsOfSaleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class RecipientCustomsId
        
        ''' <summary>
        ''' RecipientCustomsId pairs an optional enum Type with a String Value. Type is written only
        ''' when TypeSpecified is True. Value is written only when it is not Nothing, so either part
        ''' can appear without the other.
        ''' </summary>
        Private typeField As RecipientCustomsIdType
        
        Private typeFieldSpecified As Boolean
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Type() As RecipientCustomsIdType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomsOptionDetail
        
        ''' <summary>
        ''' CustomsOptionDetail has the same optional-enum pattern. Description alone can be sent
        ''' with TypeSpecified left False.
        ''' </summary>
        Private typeField As CustomsOptionType
        
        Private typeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        '''<remarks/>
        Public Property Type() As CustomsOptionType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class BrokerDetail
        
        ''' <summary>
        ''' BrokerDetail pairs a broker role with a Party. Instances go into
        ''' CustomsClearanceDetail.Brokers, one Brokers element each.
        ''' </summary>
        Private typeField As BrokerType
        
        Private typeFieldSpecified As Boolean
        
        Private brokerField As Party
        
        '''<remarks/>
        Public Property Type() As BrokerType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Broker() As Party
            Get
                Return Me.brokerField
            End Get
            Set
                Me.brokerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomsClearanceDetail
        
        ''' <summary>
        ''' CustomsClearanceDetail collects everything about customs for one shipment: brokers,
        ''' importer, duties payment, values, invoice and commodities. Each array property in this
        ''' class is written as repeated elements named by its XmlElement attribute, with no
        ''' wrapper.
        ''' </summary>
        Private brokersField() As BrokerDetail
        
        ''' <summary>
        ''' ClearanceBrokerage is written only when ClearanceBrokerageSpecified is True.
        ''' </summary>
        Private clearanceBrokerageField As ClearanceBrokerageType
        
        Private clearanceBrokerageFieldSpecified As Boolean
        
        Private customsOptionsField As CustomsOptionDetail
        
        Private importerOfRecordField As Party
        
        Private recipientCustomsIdField As RecipientCustomsId
        
        ''' <summary>
        ''' DutiesPayment uses the same Payment type as other charges. The payor is reached through
        ''' Payment.Payor.ResponsibleParty.
        ''' </summary>
        Private dutiesPaymentField As Payment
        
        ''' <summary>
        ''' DocumentContent and FreightOnValue are enums with their own Specified flags. Each is
        ''' left out unless its flag is True.
        ''' </summary>
        Private documentContentField As InternationalDocumentContentType
        
        Private documentContentFieldSpecified As Boolean
        
        Private customsValueField As Money
        
        Private freightOnValueField As FreightOnValueType
        
        Private freightOnValueFieldSpecified As Boolean
        
        Private insuranceChargesField As Money
        
        ''' <summary>
        ''' With its flag, this Boolean has three states. If the flag is False, the element is left
        ''' out. If the flag is True and the value is False, an explicit false is sent, which is not
        ''' the same as leaving it out.
        ''' </summary>
        Private partiesToTransactionAreRelatedField As Boolean
        
        Private partiesToTransactionAreRelatedFieldSpecified As Boolean
        
        Private commercialInvoiceField As CommercialInvoice
        
        ''' <summary>
        ''' Commodities are written in array order, one Commodities element per item.
        ''' </summary>
        Private commoditiesField() As Commodity
        
        Private exportDetailField As ExportDetail
        
        ''' <summary>
        ''' Each RegulatoryControlType value becomes its own RegulatoryControls element holding the
        ''' enum's XML name. An empty array writes nothing.
        ''' </summary>
        Private regulatoryControlsField() As RegulatoryControlType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Brokers")>  _
        Public Property Brokers() As BrokerDetail()
            Get
                Return Me.brokersField
            End Get
            Set
                Me.brokersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClearanceBrokerage() As ClearanceBrokerageType
            Get
                Return Me.clearanceBrokerageField
            End Get
            Set
                Me.clearanceBrokerageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClearanceBrokerageSpecified() As Boolean
            Get
                Return Me.clearanceBrokerageFieldSpecified
            End Get
            Set
                Me.clearanceBrokerageFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomsOptions() As CustomsOptionDetail
            Get
                Return Me.customsOptionsField
            End Get
            Set
                Me.customsOptionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImporterOfRecord() As Party
            Get
                Return Me.importerOfRecordField
            End Get
            Set
                Me.importerOfRecordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecipientCustomsId() As RecipientCustomsId
            Get
                Return Me.recipientCustomsIdField
            End Get
            Set
                Me.recipientCustomsIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DutiesPayment() As Payment
            Get
                Return Me.dutiesPaymentField
            End Get
            Set
                Me.dutiesPaymentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DocumentContent() As InternationalDocumentContentType
            Get
                Return Me.documentContentField
            End Get
            Set
                Me.documentContentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentContentSpecified() As Boolean
            Get
                Return Me.documentContentFieldSpecified
            End Get
            Set
                Me.documentContentFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightOnValue() As FreightOnValueType
            Get
                Return Me.freightOnValueField
            End Get
            Set
                Me.freightOnValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightOnValueSpecified() As Boolean
            Get
                Return Me.freightOnValueFieldSpecified
            End Get
            Set
                Me.freightOnValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InsuranceCharges() As Money
            Get
                Return Me.insuranceChargesField
            End Get
            Set
                Me.insuranceChargesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PartiesToTransactionAreRelated() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedField
            End Get
            Set
                Me.partiesToTransactionAreRelatedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PartiesToTransactionAreRelatedSpecified() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedFieldSpecified
            End Get
            Set
                Me.partiesToTransactionAreRelatedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommercialInvoice() As CommercialInvoice
            Get
                Return Me.commercialInvoiceField
            End Get
            Set
                Me.commercialInvoiceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Commodities")>  _
        Public Property Commodities() As Commodity()
            Get
                Return Me.commoditiesField
            End Get
            Set
                Me.commoditiesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportDetail() As ExportDetail
            Get
                Return Me.exportDetailField
            End Get
            Set
                Me.exportDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RegulatoryControls")>  _
        Public Property RegulatoryControls() As RegulatoryControlType()
            Get
                Return Me.regulatoryControlsField
            End Get
            Set
                Me.regulatoryControlsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Payment
        
        ''' <summary>
        ''' Payment carries who pays and how. PaymentType is written only when PaymentTypeSpecified
        ''' is True. Payor is written whenever it is not Nothing.
        ''' </summary>
        Private paymentTypeField As PaymentType
        
        Private paymentTypeFieldSpecified As Boolean
        
        Private payorField As Payor
        
        '''<remarks/>
        Public Property PaymentType() As PaymentType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PaymentTypeSpecified() As Boolean
            Get
                Return Me.paymentTypeFieldSpecified
            End Get
            Set
                Me.paymentTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Payor() As Payor
            Get
                Return Me.payorField
            End Get
            Set
                Me.payorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Payor
        
        ''' <summary>
        ''' Payor wraps a single Party. A Payor whose ResponsibleParty is Nothing is still written,
        ''' as an empty Payor element. Leaving Payment.Payor as Nothing writes no Payor element at
        ''' all.
        ''' </summary>
        Private responsiblePartyField As Party
        
        '''<remarks/>
        Public Property ResponsibleParty() As Party
            Get
                Return Me.responsiblePartyField
            End Get
            Set
                Me.responsiblePartyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Volume
        
        ''' <summary>
        ''' Volume has two independently optional value-type members. A Volume with ValueSpecified
        ''' True and UnitsSpecified False sends a number with no unit. A Volume with both flags
        ''' False writes an empty Volume element.
        ''' </summary>
        Private unitsField As VolumeUnits
        
        Private unitsFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes Decimal values in invariant form, so 12.5 is sent as "12.5"
        ''' whatever the thread culture is.
        ''' </summary>
        Private valueField As Decimal
        
        ''' <summary>
        ''' Assigning Value does not set this flag; without it, the number is not sent.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Units() As VolumeUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set
                Me.unitsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightShipmentLineItem
        
        ''' <summary>
        ''' FreightShipmentLineItem describes one freight line: its class, packaging, description,
        ''' weight, dimensions and volume. FreightClass and Packaging are enums that are written
        ''' only when their Specified flags are True.
        ''' </summary>
        Private freightClassField As FreightClassType
        
        Private freightClassFieldSpecified As Boolean
        
        Private packagingField As PhysicalPackagingType
        
        Private packagingFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private weightField As Weight
        
        ''' <summary>
        ''' Dimensions and Volume are separate members, and the code does not link them; both can be
        ''' sent, or neither.
        ''' </summary>
        Private dimensionsField As Dimensions
        
        Private volumeField As Volume
        
        '''<remarks/>
        Public Property FreightClass() As FreightClassType
            Get
                Return Me.freightClassField
            End Get
            Set
                Me.freightClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightClassSpecified() As Boolean
            Get
                Return Me.freightClassFieldSpecified
            End Get
            Set
                Me.freightClassFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Packaging() As PhysicalPackagingType
            Get
                Return Me.packagingField
            End Get
            Set
                Me.packagingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingSpecified() As Boolean
            Get
                Return Me.packagingFieldSpecified
            End Get
            Set
                Me.packagingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume() As Volume
            Get
                Return Me.volumeField
            End Get
            Set
                Me.volumeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightSpecialServicePayment
        
        ''' <summary>
        ''' FreightSpecialServicePayment names a special service and the role that pays for it. Its
        ''' PaymentType property is a FreightShipmentRoleType, not the PaymentType enum used by
        ''' Payment, so values cannot be assigned from one to the other.
        ''' </summary>
        Private specialServiceField As ShipmentSpecialServiceType
        
        Private specialServiceFieldSpecified As Boolean
        
        Private paymentTypeField As FreightShipmentRoleType
        
        ''' <summary>
        ''' Each of the two enums here has its own flag, and one can be sent without the other.
        ''' </summary>
        Private paymentTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property SpecialService() As ShipmentSpecialServiceType
            Get
                Return Me.specialServiceField
            End Get
            Set
                Me.specialServiceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SpecialServiceSpecified() As Boolean
            Get
                Return Me.specialServiceFieldSpecified
            End Get
            Set
                Me.specialServiceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentType() As FreightShipmentRoleType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PaymentTypeSpecified() As Boolean
            Get
                Return Me.paymentTypeFieldSpecified
            End Get
            Set
                Me.paymentTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class LiabilityCoverageDetail
        
        ''' <summary>
        ''' LiabilityCoverageDetail has an optional CoverageType enum, written only when
        ''' CoverageTypeSpecified is True, and a CoverageAmount that is written whenever it is not
        ''' Nothing.
        ''' </summary>
        Private coverageTypeField As LiabilityCoverageType
        
        Private coverageTypeFieldSpecified As Boolean
        
        Private coverageAmountField As Money
        
        '''<remarks/>
        Public Property CoverageType() As LiabilityCoverageType
            Get
                Return Me.coverageTypeField
            End Get
            Set
                Me.coverageTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CoverageTypeSpecified() As Boolean
            Get
                Return Me.coverageTypeFieldSpecified
            End Get
            Set
                Me.coverageTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CoverageAmount() As Money
            Get
                Return Me.coverageAmountField
            End Get
            Set
                Me.coverageAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightShipmentDetail
        
        ''' <summary>
        ''' FreightShipmentDetail holds the freight-specific part of a rate request: account,
        ''' billing, role, collect terms, declared value, coverage, discounts, pallet data,
        ''' special-service payments and line items.
        ''' </summary>
        Private fedExFreightAccountNumberField As String
        
        Private fedExFreightBillingContactAndAddressField As ContactAndAddress
        
        Private alternateBillingField As Party
        
        ''' <summary>
        ''' Role and CollectTermsType are enums with zero defaults. Each is sent only when its
        ''' Specified flag is True.
        ''' </summary>
        Private roleField As FreightShipmentRoleType
        
        Private roleFieldSpecified As Boolean
        
        Private collectTermsTypeField As FreightCollectTermsType
        
        Private collectTermsTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' DeclaredValuePerUnit and DeclaredValueUnits are separate members, and nothing here keeps
        ''' them consistent.
        ''' </summary>
        Private declaredValuePerUnitField As Money
        
        Private declaredValueUnitsField As String
        
        Private liabilityCoverageDetailField As LiabilityCoverageDetail
        
        ''' <summary>
        ''' Each coupon string becomes its own Coupons element with no wrapper, in array order.
        ''' </summary>
        Private couponsField() As String
        
        ''' <summary>
        ''' TotalHandlingUnits is a String typed as xsd:nonNegativeInteger. It is written as given,
        ''' so it should hold digits only, for example "3".
        ''' </summary>
        Private totalHandlingUnitsField As String
        
        ''' <summary>
        ''' This Decimal is written only when ClientDiscountPercentSpecified is True, in invariant
        ''' form such as "10.5".
        ''' </summary>
        Private clientDiscountPercentField As Decimal
        
        Private clientDiscountPercentFieldSpecified As Boolean
        
        Private palletWeightField As Weight
        
        Private shipmentDimensionsField As Dimensions
        
        Private commentField As String
        
        ''' <summary>
        ''' Each FreightSpecialServicePayment becomes its own SpecialServicePayments element.
        ''' </summary>
        Private specialServicePaymentsField() As FreightSpecialServicePayment
        
        Private hazardousMaterialsOfferorField As String
        
        ''' <summary>
        ''' Line items are written in array order as repeated LineItems elements. A Nothing array
        ''' and an empty array both send no line items.
        ''' </summary>
        Private lineItemsField() As FreightShipmentLineItem
        
        '''<remarks/>
        Public Property FedExFreightAccountNumber() As String
            Get
                Return Me.fedExFreightAccountNumberField
            End Get
            Set
                Me.fedExFreightAccountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FedExFreightBillingContactAndAddress() As ContactAndAddress
            Get
                Return Me.fedExFreightBillingContactAndAddressField
            End Get
            Set
                Me.fedExFreightBillingContactAndAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AlternateBilling() As Party
            Get
                Return Me.alternateBillingField
            End Get
            Set
                Me.alternateBillingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Role() As FreightShipmentRoleType
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set
                Me.roleFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CollectTermsType() As FreightCollectTermsType
            Get
                Return Me.collectTermsTypeField
            End Get
            Set
                Me.collectTermsTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CollectTermsTypeSpecified() As Boolean
            Get
                Return Me.collectTermsTypeFieldSpecified
            End Get
            Set
                Me.collectTermsTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeclaredValuePerUnit() As Money
            Get
                Return Me.declaredValuePerUnitField
            End Get
            Set
                Me.declaredValuePerUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeclaredValueUnits() As String
            Get
                Return Me.declaredValueUnitsField
            End Get
            Set
                Me.declaredValueUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LiabilityCoverageDetail() As LiabilityCoverageDetail
            Get
                Return Me.liabilityCoverageDetailField
            End Get
            Set
                Me.liabilityCoverageDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Coupons")>  _
        Public Property Coupons() As String()
            Get
                Return Me.couponsField
            End Get
            Set
                Me.couponsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalHandlingUnits() As String
            Get
                Return Me.totalHandlingUnitsField
            End Get
            Set
                Me.totalHandlingUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientDiscountPercent() As Decimal
            Get
                Return Me.clientDiscountPercentField
            End Get
            Set
                Me.clientDiscountPercentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClientDiscountPercentSpecified() As Boolean
            Get
                Return Me.clientDiscountPercentFieldSpecified
            End Get
            Set
                Me.clientDiscountPercentFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PalletWeight() As Weight
            Get
                Return Me.palletWeightField
            End Get
            Set
                Me.palletWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipmentDimensions() As Dimensions
            Get
                Return Me.shipmentDimensionsField
            End Get
            Set
                Me.shipmentDimensionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServicePayments")>  _
        Public Property SpecialServicePayments() As FreightSpecialServicePayment()
            Get
                Return Me.specialServicePaymentsField
            End Get
            Set
                Me.specialServicePaymentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HazardousMaterialsOfferor() As String
            Get
                Return Me.hazardousMaterialsOfferorField
            End Get
            Set
                Me.hazardousMaterialsOfferorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("LineItems")>  _
        Public Property LineItems() As FreightShipmentLineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set
                Me.lineItemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ExpressFreightDetailContact
        
        ''' <summary>
        ''' ExpressFreightDetailContact is a name and phone pair. Both are optional strings that are
        ''' left out when Nothing.
        ''' </summary>
        Private nameField As String
        
        Private phoneField As String
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ExpressFreightDetail
        
        ''' <summary>
        ''' ExpressFreightDetail holds the express-freight options. Its two Booleans are three-state
        ''' through their Specified flags: if a flag is False, that element is left out entirely.
        ''' </summary>
        Private packingListEnclosedField As Boolean
        
        Private packingListEnclosedFieldSpecified As Boolean
        
        ''' <summary>
        ''' ShippersLoadAndCount is a String typed as xsd:positiveInteger, so the smallest valid
        ''' text is "1"; "0" is outside the type.
        ''' </summary>
        Private shippersLoadAndCountField As String
        
        Private bookingConfirmationNumberField As String
        
        ''' <summary>
        ''' If ReferenceLabelRequestedSpecified is False, nothing is sent even when this field is
        ''' True.
        ''' </summary>
        Private referenceLabelRequestedField As Boolean
        
        Private referenceLabelRequestedFieldSpecified As Boolean
        
        ''' <summary>
        ''' The two contact members share one type but are written as separate elements. Either can
        ''' be Nothing.
        ''' </summary>
        Private beforeDeliveryContactField As ExpressFreightDetailContact
        
        Private undeliverableContactField As ExpressFreightDetailContact
        
        '''<remarks/>
        Public Property PackingListEnclosed() As Boolean
            Get
                Return Me.packingListEnclosedField
            End Get
            Set
                Me.packingListEnclosedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingListEnclosedSpecified() As Boolean
            Get
                Return Me.packingListEnclosedFieldSpecified
            End Get
            Set
                Me.packingListEnclosedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ShippersLoadAndCount() As String
            Get
                Return Me.shippersLoadAndCountField
            End Get
            Set
                Me.shippersLoadAndCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BookingConfirmationNumber() As String
            Get
                Return Me.bookingConfirmationNumberField
            End Get
            Set
                Me.bookingConfirmationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferenceLabelRequested() As Boolean
            Get
                Return Me.referenceLabelRequestedField
            End Get
            Set
                Me.referenceLabelRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceLabelRequestedSpecified() As Boolean
            Get
                Return Me.referenceLabelRequestedFieldSpecified
            End Get
            Set
                Me.referenceLabelRequestedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BeforeDeliveryContact() As ExpressFreightDetailContact
            Get
                Return Me.beforeDeliveryContactField
            End Get
            Set
                Me.beforeDeliveryContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UndeliverableContact() As ExpressFreightDetailContact
            Get
                Return Me.undeliverableContactField
            End Get
            Set
                Me.undeliverableContactField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomDeliveryWindowDetail
        
        ''' <summary>
        ''' CustomDeliveryWindowDetail describes a requested delivery window. It can carry a time, a
        ''' date range and a single date, and each part is optional on its own.
        ''' </summary>
        Private typeField As CustomDeliveryWindowType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The xsd:time type writes only the time of day; the date part of this DateTime is not
        ''' sent.
        ''' </summary>
        Private requestTimeField As System.DateTime
        
        ''' <summary>
        ''' The time is sent only when RequestTimeSpecified is True. The setter below does not set
        ''' the flag.
        ''' </summary>
        Private requestTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' RequestRange is a reference type, so it is sent whenever it is not Nothing, with no
        ''' Specified flag.
        ''' </summary>
        Private requestRangeField As DateRange
        
        ''' <summary>
        ''' The xsd:date type writes only the calendar date, and the time of day is dropped. The
        ''' date is written only when RequestDateSpecified is True.
        ''' </summary>
        Private requestDateField As System.DateTime
        
        Private requestDateFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Type() As CustomDeliveryWindowType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property RequestTime() As System.DateTime
            Get
                Return Me.requestTimeField
            End Get
            Set
                Me.requestTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTimeSpecified() As Boolean
            Get
                Return Me.requestTimeFieldSpecified
            End Get
            Set
                Me.requestTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestRange() As DateRange
            Get
                Return Me.requestRangeField
            End Get
            Set
                Me.requestRangeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property RequestDate() As System.DateTime
            Get
                Return Me.requestDateField
            End Get
            Set
                Me.requestDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestDateSpecified() As Boolean
            Get
                Return Me.requestDateFieldSpecified
            End Get
            Set
                Me.requestDateFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class UploadDocumentReferenceDetail

        ''' <summary>
        ''' One document reference; EtdDetail holds an array of these. XmlSerializer writes the
        ''' public properties as child elements in declaration order, so moving a property changes
        ''' the element order in the request. LineNumber is a String because its XML type,
        ''' nonNegativeInteger, has no upper bound. The caller must supply plain digits such as "1"
        ''' or "12", with no sign, decimal point or spaces.
        ''' </summary>
        Private lineNumberField As String

        Private customerReferenceField As String

        Private descriptionField As String

        Private documentProducerField As UploadDocumentProducerType

        ''' <summary>
        ''' XmlSerializer writes DocumentProducer only while this flag is True. An enum field can
        ''' never be Nothing, so the flag is the only way to mark it as absent. Setting
        ''' DocumentProducer alone does not set the flag, so the element is silently left out until
        ''' DocumentProducerSpecified is also set True. When reading XML, the serializer sets the
        ''' flag to True for each element it finds.
        ''' </summary>
        Private documentProducerFieldSpecified As Boolean

        Private documentTypeField As UploadDocumentType

        ''' <summary>
        ''' Same rule as DocumentProducerSpecified: DocumentType is sent only while this flag is
        ''' True. Without the flag, the enum's zero value is never sent by accident.
        ''' </summary>
        Private documentTypeFieldSpecified As Boolean

        Private documentIdField As String

        Private documentIdProducerField As UploadDocumentIdProducer

        ''' <summary>
        ''' DocumentIdProducer travels only while this flag is True; assigning the enum alone writes
        ''' nothing.
        ''' </summary>
        Private documentIdProducerFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property LineNumber() As String
            Get
                Return Me.lineNumberField
            End Get
            Set(ByVal value As String)
                Me.lineNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set(ByVal value As String)
                Me.customerReferenceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocumentProducer() As UploadDocumentProducerType
            Get
                Return Me.documentProducerField
            End Get
            Set(ByVal value As UploadDocumentProducerType)
                Me.documentProducerField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentProducerSpecified() As Boolean
            Get
                Return Me.documentProducerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.documentProducerFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocumentType() As UploadDocumentType
            Get
                Return Me.documentTypeField
            End Get
            Set(ByVal value As UploadDocumentType)
                Me.documentTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentTypeSpecified() As Boolean
            Get
                Return Me.documentTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.documentTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocumentId() As String
            Get
                Return Me.documentIdField
            End Get
            Set(ByVal value As String)
                Me.documentIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocumentIdProducer() As UploadDocumentIdProducer
            Get
                Return Me.documentIdProducerField
            End Get
            Set(ByVal value As UploadDocumentIdProducer)
                Me.documentIdProducerField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentIdProducerSpecified() As Boolean
            Get
                Return Me.documentIdProducerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.documentIdProducerFieldSpecified = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EtdDetail

        ''' <summary>
        ''' Both arrays are written as repeated sibling elements, named RequestedDocumentCopies and
        ''' DocumentReferences, with no wrapper element. A Nothing or empty array writes nothing.
        ''' The setters keep the caller's array itself, not a copy, so changing its items after
        ''' assignment changes what is later serialized.
        ''' </summary>
        Private requestedDocumentCopiesField() As RequestedShippingDocumentType

        Private documentReferencesField() As UploadDocumentReferenceDetail

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RequestedDocumentCopies")>  _
        Public Property RequestedDocumentCopies() As RequestedShippingDocumentType()
            Get
                Return Me.requestedDocumentCopiesField
            End Get
            Set(ByVal value As RequestedShippingDocumentType())
                Me.requestedDocumentCopiesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DocumentReferences")>  _
        Public Property DocumentReferences() As UploadDocumentReferenceDetail()
            Get
                Return Me.documentReferencesField
            End Get
            Set(ByVal value As UploadDocumentReferenceDetail())
                Me.documentReferencesField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightGuaranteeDetail

        ''' <summary>
        ''' Type and Date each travel only while their Specified flag is True. An unset Type holds
        ''' the enum's zero value and an unset Date holds DateTime's default. Either one is sent as
        ''' if chosen once its flag is set without a value.
        ''' </summary>
        Private typeField As FreightGuaranteeType

        ''' <summary>
        ''' Must be set True alongside Type, or the guarantee type is left out.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' DataType date means only the calendar day is written. The time of day is dropped, not
        ''' rounded, so a value at 23:59 still sends that same day. The property is declared as
        ''' [Date] because Date is a Visual Basic keyword. The brackets do not change the element
        ''' name, which stays Date.
        ''' </summary>
        Private dateField As System.DateTime

        ''' <summary>
        ''' Must be set True alongside Date. The date is never sent on value alone, because a
        ''' DateTime cannot be Nothing.
        ''' </summary>
        Private dateFieldSpecified As Boolean

        '''<remarks/>
        Public Property Type() As FreightGuaranteeType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As FreightGuaranteeType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As System.DateTime
            Get
                Return Me.dateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.dateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dateFieldSpecified = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class HomeDeliveryPremiumDetail

        ''' <summary>
        ''' Same pairing rule as the other detail types: each value-type member below needs its
        ''' Specified flag to reach the XML.
        ''' </summary>
        Private homeDeliveryPremiumTypeField As HomeDeliveryPremiumType

        ''' <summary>
        ''' Without this flag the premium type is omitted, even after HomeDeliveryPremiumType is
        ''' assigned.
        ''' </summary>
        Private homeDeliveryPremiumTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Sent as a calendar day only, with the time of day dropped. The property is bracketed as
        ''' [Date] for the keyword, but the element name stays Date.
        ''' </summary>
        Private dateField As System.DateTime

        ''' <summary>
        ''' Date reaches the XML only while this flag is True.
        ''' </summary>
        Private dateFieldSpecified As Boolean

        ''' <summary>
        ''' Free text; nothing here checks its format, and Nothing leaves the element out.
        ''' </summary>
        Private phoneNumberField As String

        '''<remarks/>
        Public Property HomeDeliveryPremiumType() As HomeDeliveryPremiumType
            Get
                Return Me.homeDeliveryPremiumTypeField
            End Get
            Set(ByVal value As HomeDeliveryPremiumType)
                Me.homeDeliveryPremiumTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HomeDeliveryPremiumTypeSpecified() As Boolean
            Get
                Return Me.homeDeliveryPremiumTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.homeDeliveryPremiumTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As System.DateTime
            Get
                Return Me.dateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.dateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dateFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(ByVal value As String)
                Me.phoneNumberField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShipmentDryIceDetail

        ''' <summary>
        ''' A String for the unbounded nonNegativeInteger type. Give digits only, for example "3"; a
        ''' value such as "-1" or "3.0" does not match that type. TotalWeight left as Nothing omits
        ''' its element.
        ''' </summary>
        Private packageCountField As String

        Private totalWeightField As Weight

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set(ByVal value As String)
                Me.packageCountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set(ByVal value As Weight)
                Me.totalWeightField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class InternationalTrafficInArmsRegulationsDetail

        ''' <summary>
        ''' If this object is set but LicenseOrExemptionNumber is Nothing, an empty
        ''' InternationalTrafficInArmsRegulationsDetail element is still written. Leave the whole
        ''' detail Nothing to omit it.
        ''' </summary>
        Private licenseOrExemptionNumberField As String

        '''<remarks/>
        Public Property LicenseOrExemptionNumber() As String
            Get
                Return Me.licenseOrExemptionNumberField
            End Get
            Set(ByVal value As String)
                Me.licenseOrExemptionNumberField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class InternationalControlledExportDetail

        ''' <summary>
        ''' Type needs TypeSpecified set True to be sent; the other members below are Strings and
        ''' travel whenever they are not Nothing.
        ''' </summary>
        Private typeField As InternationalControlledExportType

        ''' <summary>
        ''' Without this flag the export type is never written, whatever Type holds.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        Private foreignTradeZoneCodeField As String

        Private entryNumberField As String

        Private licenseOrPermitNumberField As String

        ''' <summary>
        ''' Only the calendar day of the expiration is written; any time of day is dropped.
        ''' </summary>
        Private licenseOrPermitExpirationDateField As System.DateTime

        ''' <summary>
        ''' The expiration date reaches the XML only while this flag is True. An unset date with the
        ''' flag True sends DateTime's default.
        ''' </summary>
        Private licenseOrPermitExpirationDateFieldSpecified As Boolean

        '''<remarks/>
        Public Property Type() As InternationalControlledExportType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As InternationalControlledExportType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property ForeignTradeZoneCode() As String
            Get
                Return Me.foreignTradeZoneCodeField
            End Get
            Set(ByVal value As String)
                Me.foreignTradeZoneCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EntryNumber() As String
            Get
                Return Me.entryNumberField
            End Get
            Set(ByVal value As String)
                Me.entryNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LicenseOrPermitNumber() As String
            Get
                Return Me.licenseOrPermitNumberField
            End Get
            Set(ByVal value As String)
                Me.licenseOrPermitNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property LicenseOrPermitExpirationDate() As System.DateTime
            Get
                Return Me.licenseOrPermitExpirationDateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.licenseOrPermitExpirationDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LicenseOrPermitExpirationDateSpecified() As Boolean
            Get
                Return Me.licenseOrPermitExpirationDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.licenseOrPermitExpirationDateFieldSpecified = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EMailRecipient

        ''' <summary>
        ''' Not checked here; whatever text is given is what the serializer writes.
        ''' </summary>
        Private emailAddressField As String

        ''' <summary>
        ''' Role is an enum, so RoleSpecified decides whether it is sent.
        ''' </summary>
        Private roleField As AccessorRoleType

        ''' <summary>
        ''' Set True with Role, or the role element is left out.
        ''' </summary>
        Private roleFieldSpecified As Boolean

        ''' <summary>
        ''' OptionsRequested is written as a wrapper element named OptionsRequested, holding one
        ''' Options element per item. Nothing omits the wrapper entirely, while an empty array
        ''' writes an empty wrapper. A Nothing array and an empty array are therefore not
        ''' interchangeable here.
        ''' </summary>
        Private optionsRequestedField() As EmailOptionType

        ''' <summary>
        ''' Nothing omits the Localization element.
        ''' </summary>
        Private localizationField As Localization

        '''<remarks/>
        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set(ByVal value As String)
                Me.emailAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Role() As AccessorRoleType
            Get
                Return Me.roleField
            End Get
            Set(ByVal value As AccessorRoleType)
                Me.roleField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.roleFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>  _
        Public Property OptionsRequested() As EmailOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set(ByVal value As EmailOptionType())
                Me.optionsRequestedField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(ByVal value As Localization)
                Me.localizationField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EMailLabelDetail

        Private messageField As String

        ''' <summary>
        ''' Unlike OptionsRequested on EMailRecipient, Recipients has no wrapper: each recipient
        ''' becomes its own Recipients element directly under this one. A Nothing or empty array
        ''' writes no Recipients element at all.
        ''' </summary>
        Private recipientsField() As EMailRecipient

        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Recipients")>  _
        Public Property Recipients() As EMailRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set(ByVal value As EMailRecipient())
                Me.recipientsField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class PendingShipmentDetail

        ''' <summary>
        ''' Type, like every enum and DateTime here, travels only with its Specified flag set. The
        ''' arrays and EmailLabelDetail are omitted while Nothing.
        ''' </summary>
        Private typeField As PendingShipmentType

        ''' <summary>
        ''' Without this flag the pending shipment type is not written.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' Only the calendar day of the expiration is written.
        ''' </summary>
        Private expirationDateField As System.DateTime

        ''' <summary>
        ''' ExpirationDate reaches the XML only while this flag is True.
        ''' </summary>
        Private expirationDateFieldSpecified As Boolean

        Private emailLabelDetailField As EMailLabelDetail

        ''' <summary>
        ''' Written as a ProcessingOptions wrapper with one Options element per item. An empty array
        ''' still writes the empty wrapper.
        ''' </summary>
        Private processingOptionsField() As PendingShipmentProcessingOptionType

        ''' <summary>
        ''' The items are written as Types elements inside a RecommendedDocumentSpecification
        ''' wrapper. This is a different item name from the Options used by ProcessingOptions, so
        ''' the two arrays cannot share XML handling by name.
        ''' </summary>
        Private recommendedDocumentSpecificationField() As RecommendedDocumentType

        '''<remarks/>
        Public Property Type() As PendingShipmentType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As PendingShipmentType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExpirationDate() As System.DateTime
            Get
                Return Me.expirationDateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.expirationDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExpirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.expirationDateFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property EmailLabelDetail() As EMailLabelDetail
            Get
                Return Me.emailLabelDetailField
            End Get
            Set(ByVal value As EMailLabelDetail)
                Me.emailLabelDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>  _
        Public Property ProcessingOptions() As PendingShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set(ByVal value As PendingShipmentProcessingOptionType())
                Me.processingOptionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Types", IsNullable:=False)>  _
        Public Property RecommendedDocumentSpecification() As RecommendedDocumentType()
            Get
                Return Me.recommendedDocumentSpecificationField
            End Get
            Set(ByVal value As RecommendedDocumentType())
                Me.recommendedDocumentSpecificationField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ReturnAssociationDetail

        ''' <summary>
        ''' TrackingNumber is a String and travels whenever it is not Nothing. ShipDate needs
        ''' ShipDateSpecified.
        ''' </summary>
        Private trackingNumberField As String

        ''' <summary>
        ''' Only the calendar day is written; the time of day is dropped.
        ''' </summary>
        Private shipDateField As System.DateTime

        ''' <summary>
        ''' ShipDate reaches the XML only while this flag is True.
        ''' </summary>
        Private shipDateFieldSpecified As Boolean

        '''<remarks/>
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set(ByVal value As String)
                Me.trackingNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ShipDate() As System.DateTime
            Get
                Return Me.shipDateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.shipDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipDateSpecified() As Boolean
            Get
                Return Me.shipDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.shipDateFieldSpecified = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ReturnEMailDetail

        Private merchantPhoneNumberField As String

        ''' <summary>
        ''' Each allowed service becomes its own AllowedSpecialServices element, with no wrapper. A
        ''' Nothing or empty array writes none.
        ''' </summary>
        Private allowedSpecialServicesField() As ReturnEMailAllowedSpecialServiceType

        '''<remarks/>
        Public Property MerchantPhoneNumber() As String
            Get
                Return Me.merchantPhoneNumberField
            End Get
            Set(ByVal value As String)
                Me.merchantPhoneNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AllowedSpecialServices")>  _
        Public Property AllowedSpecialServices() As ReturnEMailAllowedSpecialServiceType()
            Get
                Return Me.allowedSpecialServicesField
            End Get
            Set(ByVal value As ReturnEMailAllowedSpecialServiceType())
                Me.allowedSpecialServicesField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Rma

        ''' <summary>
        ''' A non-Nothing Rma with Reason left as Nothing still writes an empty Rma element under
        ''' ReturnShipmentDetail.
        ''' </summary>
        Private reasonField As String

        '''<remarks/>
        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set(ByVal value As String)
                Me.reasonField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ReturnShipmentDetail

        ''' <summary>
        ''' ReturnType is sent only with ReturnTypeSpecified True. Rma, ReturnEMailDetail and
        ''' ReturnAssociation are omitted while Nothing.
        ''' </summary>
        Private returnTypeField As ReturnType

        ''' <summary>
        ''' Without this flag the return type is never written.
        ''' </summary>
        Private returnTypeFieldSpecified As Boolean

        Private rmaField As Rma

        Private returnEMailDetailField As ReturnEMailDetail

        Private returnAssociationField As ReturnAssociationDetail

        '''<remarks/>
        Public Property ReturnType() As ReturnType
            Get
                Return Me.returnTypeField
            End Get
            Set(ByVal value As ReturnType)
                Me.returnTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReturnTypeSpecified() As Boolean
            Get
                Return Me.returnTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.returnTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Rma() As Rma
            Get
                Return Me.rmaField
            End Get
            Set(ByVal value As Rma)
                Me.rmaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReturnEMailDetail() As ReturnEMailDetail
            Get
                Return Me.returnEMailDetailField
            End Get
            Set(ByVal value As ReturnEMailDetail)
                Me.returnEMailDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReturnAssociation() As ReturnAssociationDetail
            Get
                Return Me.returnAssociationField
            End Get
            Set(ByVal value As ReturnAssociationDetail)
                Me.returnAssociationField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EMailNotificationRecipient

        ''' <summary>
        ''' The recipient type and Format are enums, each gated by its own Specified flag.
        ''' EMailAddress and Localization are omitted while Nothing.
        ''' </summary>
        Private eMailNotificationRecipientTypeField As EMailNotificationRecipientType

        ''' <summary>
        ''' Set True with EMailNotificationRecipientType, or it is left out.
        ''' </summary>
        Private eMailNotificationRecipientTypeFieldSpecified As Boolean

        Private eMailAddressField As String

        ''' <summary>
        ''' Each event becomes its own NotificationEventsRequested element, with no wrapper. A
        ''' Nothing or empty array requests none.
        ''' </summary>
        Private notificationEventsRequestedField() As EMailNotificationEventType

        Private formatField As EMailNotificationFormatType

        ''' <summary>
        ''' Format reaches the XML only while this flag is True; otherwise no format element is
        ''' sent.
        ''' </summary>
        Private formatFieldSpecified As Boolean

        Private localizationField As Localization

        '''<remarks/>
        Public Property EMailNotificationRecipientType() As EMailNotificationRecipientType
            Get
                Return Me.eMailNotificationRecipientTypeField
            End Get
            Set(ByVal value As EMailNotificationRecipientType)
                Me.eMailNotificationRecipientTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EMailNotificationRecipientTypeSpecified() As Boolean
            Get
                Return Me.eMailNotificationRecipientTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.eMailNotificationRecipientTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set(ByVal value As String)
                Me.eMailAddressField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("NotificationEventsRequested")>  _
        Public Property NotificationEventsRequested() As EMailNotificationEventType()
            Get
                Return Me.notificationEventsRequestedField
            End Get
            Set(ByVal value As EMailNotificationEventType())
                Me.notificationEventsRequestedField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As EMailNotificationFormatType
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As EMailNotificationFormatType)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FormatSpecified() As Boolean
            Get
                Return Me.formatFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.formatFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(ByVal value As Localization)
                Me.localizationField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EMailNotificationDetail

        Private personalMessageField As String

        ''' <summary>
        ''' Each recipient becomes its own Recipients element, with no wrapper. A Nothing or empty
        ''' array writes none.
        ''' </summary>
        Private recipientsField() As EMailNotificationRecipient

        '''<remarks/>
        Public Property PersonalMessage() As String
            Get
                Return Me.personalMessageField
            End Get
            Set(ByVal value As String)
                Me.personalMessageField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Recipients")>  _
        Public Property Recipients() As EMailNotificationRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set(ByVal value As EMailNotificationRecipient())
                Me.recipientsField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class HoldAtLocationDetail

        ''' <summary>
        ''' A Nothing reference or String is omitted. LocationType and LocationNumber need their
        ''' Specified flags.
        ''' </summary>
        Private phoneNumberField As String

        Private locationContactAndAddressField As ContactAndAddress

        Private locationTypeField As FedExLocationType

        ''' <summary>
        ''' Without this flag LocationType is not written.
        ''' </summary>
        Private locationTypeFieldSpecified As Boolean

        Private locationIdField As String

        ''' <summary>
        ''' LocationNumber is an Integer, so it can never be Nothing. An unset number holds 0, and 0
        ''' is sent exactly like a chosen number once LocationNumberSpecified is True. The flag is
        ''' the only thing that keeps a number out of the request.
        ''' </summary>
        Private locationNumberField As Integer

        ''' <summary>
        ''' Set True to send LocationNumber, including when the intended number is 0.
        ''' </summary>
        Private locationNumberFieldSpecified As Boolean

        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(ByVal value As String)
                Me.phoneNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LocationContactAndAddress() As ContactAndAddress
            Get
                Return Me.locationContactAndAddressField
            End Get
            Set(ByVal value As ContactAndAddress)
                Me.locationContactAndAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LocationType() As FedExLocationType
            Get
                Return Me.locationTypeField
            End Get
            Set(ByVal value As FedExLocationType)
                Me.locationTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LocationTypeSpecified() As Boolean
            Get
                Return Me.locationTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.locationTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property LocationId() As String
            Get
                Return Me.locationIdField
            End Get
            Set(ByVal value As String)
                Me.locationIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LocationNumber() As Integer
            Get
                Return Me.locationNumberField
            End Get
            Set(ByVal value As Integer)
                Me.locationNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LocationNumberSpecified() As Boolean
            Get
                Return Me.locationNumberFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.locationNumberFieldSpecified = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class DeliveryOnInvoiceAcceptanceDetail

        ''' <summary>
        ''' Both members are references; each is omitted while Nothing, and an instance with both
        ''' Nothing writes an empty element.
        ''' </summary>
        Private recipientField As Party

        Private trackingIdField As TrackingId

        '''<remarks/>
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set(ByVal value As Party)
                Me.recipientField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(ByVal value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShipmentSpecialServicesRequested

        ''' <summary>
        ''' These classes have no constructor, so every reference starts as Nothing and each Nothing
        ''' detail is left out of the XML. Nothing in this class ties a detail object to an entry in
        ''' SpecialServiceTypes, or the reverse; setting one does not set the other.
        ''' SpecialServiceTypes itself is written as repeated SpecialServiceTypes elements without a
        ''' wrapper.
        ''' </summary>
        Private specialServiceTypesField() As ShipmentSpecialServiceType

        Private codDetailField As CodDetail

        Private deliveryOnInvoiceAcceptanceDetailField As DeliveryOnInvoiceAcceptanceDetail

        Private holdAtLocationDetailField As HoldAtLocationDetail

        Private eMailNotificationDetailField As EMailNotificationDetail

        Private returnShipmentDetailField As ReturnShipmentDetail

        Private pendingShipmentDetailField As PendingShipmentDetail

        Private internationalControlledExportDetailField As InternationalControlledExportDetail

        Private internationalTrafficInArmsRegulationsDetailField As InternationalTrafficInArmsRegulationsDetail

        Private shipmentDryIceDetailField As ShipmentDryIceDetail

        Private homeDeliveryPremiumDetailField As HomeDeliveryPremiumDetail

        ''' <summary>
        ''' Unlike SpecialServiceTypes, this array is wrapped. A FlatbedTrailerDetail element holds
        ''' one Options element per item, and an empty array still writes the empty wrapper.
        ''' </summary>
        Private flatbedTrailerDetailField() As FlatbedTrailerOption

        Private freightGuaranteeDetailField As FreightGuaranteeDetail

        Private etdDetailField As EtdDetail

        Private customDeliveryWindowDetailField As CustomDeliveryWindowDetail

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As ShipmentSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set(ByVal value As ShipmentSpecialServiceType())
                Me.specialServiceTypesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set(ByVal value As CodDetail)
                Me.codDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DeliveryOnInvoiceAcceptanceDetail() As DeliveryOnInvoiceAcceptanceDetail
            Get
                Return Me.deliveryOnInvoiceAcceptanceDetailField
            End Get
            Set(ByVal value As DeliveryOnInvoiceAcceptanceDetail)
                Me.deliveryOnInvoiceAcceptanceDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HoldAtLocationDetail() As HoldAtLocationDetail
            Get
                Return Me.holdAtLocationDetailField
            End Get
            Set(ByVal value As HoldAtLocationDetail)
                Me.holdAtLocationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EMailNotificationDetail() As EMailNotificationDetail
            Get
                Return Me.eMailNotificationDetailField
            End Get
            Set(ByVal value As EMailNotificationDetail)
                Me.eMailNotificationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReturnShipmentDetail() As ReturnShipmentDetail
            Get
                Return Me.returnShipmentDetailField
            End Get
            Set(ByVal value As ReturnShipmentDetail)
                Me.returnShipmentDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PendingShipmentDetail() As PendingShipmentDetail
            Get
                Return Me.pendingShipmentDetailField
            End Get
            Set(ByVal value As PendingShipmentDetail)
                Me.pendingShipmentDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InternationalControlledExportDetail() As InternationalControlledExportDetail
            Get
                Return Me.internationalControlledExportDetailField
            End Get
            Set(ByVal value As InternationalControlledExportDetail)
                Me.internationalControlledExportDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InternationalTrafficInArmsRegulationsDetail() As InternationalTrafficInArmsRegulationsDetail
            Get
                Return Me.internationalTrafficInArmsRegulationsDetailField
            End Get
            Set(ByVal value As InternationalTrafficInArmsRegulationsDetail)
                Me.internationalTrafficInArmsRegulationsDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ShipmentDryIceDetail() As ShipmentDryIceDetail
            Get
                Return Me.shipmentDryIceDetailField
            End Get
            Set(ByVal value As ShipmentDryIceDetail)
                Me.shipmentDryIceDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HomeDeliveryPremiumDetail() As HomeDeliveryPremiumDetail
            Get
                Return Me.homeDeliveryPremiumDetailField
            End Get
            Set(ByVal value As HomeDeliveryPremiumDetail)
                Me.homeDeliveryPremiumDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>  _
        Public Property FlatbedTrailerDetail() As FlatbedTrailerOption()
            Get
                Return Me.flatbedTrailerDetailField
            End Get
            Set(ByVal value As FlatbedTrailerOption())
                Me.flatbedTrailerDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FreightGuaranteeDetail() As FreightGuaranteeDetail
            Get
                Return Me.freightGuaranteeDetailField
            End Get
            Set(ByVal value As FreightGuaranteeDetail)
                Me.freightGuaranteeDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EtdDetail() As EtdDetail
            Get
                Return Me.etdDetailField
            End Get
            Set(ByVal value As EtdDetail)
                Me.etdDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomDeliveryWindowDetail() As CustomDeliveryWindowDetail
            Get
                Return Me.customDeliveryWindowDetailField
            End Get
            Set(ByVal value As CustomDeliveryWindowDetail)
                Me.customDeliveryWindowDetailField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShipmentVariationOptionDetail

        Private idField As String

        ''' <summary>
        ''' Each string becomes its own Values element, with no wrapper. A Nothing or empty array
        ''' writes none, and the setter keeps the caller's array rather than a copy.
        ''' </summary>
        Private valuesField() As String

        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Values")>  _
        Public Property Values() As String()
            Get
                Return Me.valuesField
            End Get
            Set(ByVal value As String())
                Me.valuesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Maps to the ClientDetail type. AccountNumber, MeterNumber and IntegratorId are written as
    ''' plain element text and are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ClientDetail
        
        Private accountNumberField As String
        
        Private meterNumberField As String
        
        Private integratorIdField As String
        
        ''' <summary>
        ''' Region is an enum, so it is sent only when RegionSpecified is True.
        ''' </summary>
        Private regionField As ExpressRegionCode
        
        Private regionFieldSpecified As Boolean
        
        Private localizationField As Localization
        
        '''<remarks/>
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MeterNumber() As String
            Get
                Return Me.meterNumberField
            End Get
            Set
                Me.meterNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IntegratorId() As String
            Get
                Return Me.integratorIdField
            End Get
            Set
                Me.integratorIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Region() As ExpressRegionCode
            Get
                Return Me.regionField
            End Get
            Set
                Me.regionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegionSpecified() As Boolean
            Get
                Return Me.regionFieldSpecified
            End Get
            Set
                Me.regionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set
                Me.localizationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps to the ConsolidationKey type. All three members are optional in the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ConsolidationKey
        
        ''' <summary>
        ''' Type is sent only when TypeSpecified is True. The enum's default value would otherwise
        ''' be indistinguishable from a real choice.
        ''' </summary>
        Private typeField As ConsolidationType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Index is free text. It is omitted when Nothing.
        ''' </summary>
        Private indexField As String
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day. Any time of day is dropped on send and
        ''' comes back as midnight on read.
        ''' </summary>
        Private dateField As Date
        
        ''' <summary>
        ''' DateSpecified must be True for the date to be sent. A reply without a Date element
        ''' leaves it False.
        ''' </summary>
        Private dateFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Type() As ConsolidationType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set
                Me.dateFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DocTabContentType
        
        BARCODED
        
        CUSTOM
        
        MINIMUM
        
        STANDARD
        
        ''' <summary>
        ''' ZONE001 is sent exactly as spelled, zeros included.
        ''' </summary>
        ZONE001
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DocTabZoneJustificationType
        
        ''' <summary>
        ''' LEFT is 0, so an unset justification reads as LEFT.
        ''' </summary>
        LEFT
        
        RIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DocumentFormatOptionType
        
        ''' <summary>
        ''' This is a different type from EmailOptionType even though both have a member with this
        ''' name. Here it is 0, but in EmailOptionType it is 1. An integer cast between the two
        ''' types gives SUPPRESS_ACCESS_EMAILS.
        ''' </summary>
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum EMailNotificationEventType
        
        ON_DELIVERY
        
        ON_EXCEPTION
        
        ON_SHIPMENT
        
        ON_TENDER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum EMailNotificationFormatType
        
        HTML
        
        TEXT
        
        WIRELESS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum EMailNotificationRecipientType
        
        BROKER
        
        OTHER
        
        RECIPIENT
        
        SHIPPER
        
        THIRD_PARTY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum EdtTaxType
        
        ADDITIONAL_TAXES
        
        CONSULAR_INVOICE_FEE
        
        CUSTOMS_SURCHARGES
        
        DUTY
        
        EXCISE_TAX
        
        FOREIGN_EXCHANGE_TAX
        
        GENERAL_SALES_TAX
        
        IMPORT_LICENSE_FEE
        
        INTERNAL_ADDITIONAL_TAXES
        
        INTERNAL_SENSITIVE_PRODUCTS_TAX
        
        OTHER
        
        SENSITIVE_PRODUCTS_TAX
        
        STAMP_TAX
        
        STATISTICAL_TAX
        
        TRANSPORT_FACILITIES_TAX
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum EmailOptionType
        
        SUPPRESS_ACCESS_EMAILS
        
        ''' <summary>
        ''' This is 1 here but 0 in DocumentFormatOptionType. Convert between the two by name, not
        ''' by number.
        ''' </summary>
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FedExLocationType
        
        FEDEX_EXPRESS_STATION
        
        FEDEX_FACILITY
        
        FEDEX_FREIGHT_SERVICE_CENTER
        
        FEDEX_GROUND_TERMINAL
        
        FEDEX_HOME_DELIVERY_STATION
        
        FEDEX_OFFICE
        
        FEDEX_SHIPSITE
        
        FEDEX_SMART_POST_HUB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightBaseChargeCalculationType
        
        BEYOND
        
        LINE_ITEMS
        
        UNIT_PRICING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightChargeBasisType
        
        ''' <summary>
        ''' CWT is 0 and is the unset value.
        ''' </summary>
        CWT
        
        FLAT
        
        MINIMUM
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightClassType
        
        ''' <summary>
        ''' Declaration order follows the digits in the names, with zero padding keeping them
        ''' aligned. The numbers therefore rise with them, from CLASS_050 = 0 to CLASS_500 = 17, and
        ''' comparing values compares along that order.
        ''' </summary>
        CLASS_050
        
        CLASS_055
        
        CLASS_060
        
        CLASS_065
        
        CLASS_070
        
        ''' <summary>
        ''' There is no XmlEnum here, so the text on the wire is CLASS_077_5 exactly, unlike the
        ''' dotted LabelStockType names.
        ''' </summary>
        CLASS_077_5
        
        CLASS_085
        
        CLASS_092_5
        
        CLASS_100
        
        CLASS_110
        
        CLASS_125
        
        CLASS_150
        
        CLASS_175
        
        CLASS_200
        
        CLASS_250
        
        CLASS_300
        
        CLASS_400
        
        CLASS_500
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightCollectTermsType
        
        ''' <summary>
        ''' NON_RECOURSE_SHIPPER_SIGNED is 0. An unset field therefore carries it rather than
        ''' STANDARD.
        ''' </summary>
        NON_RECOURSE_SHIPPER_SIGNED
        
        ''' <summary>
        ''' The brackets only escape the name. It is written as STANDARD.
        ''' </summary>
        [STANDARD]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightGuaranteeType
        
        GUARANTEED_DATE
        
        GUARANTEED_MORNING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightOnValueType
        
        ''' <summary>
        ''' CARRIER_RISK is 0 and is what an unset field holds.
        ''' </summary>
        CARRIER_RISK
        
        OWN_RISK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightRateQuoteType
        
        ''' <summary>
        ''' AUTOMATED is 0 and is the unset value.
        ''' </summary>
        AUTOMATED
        
        MANUAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightShipmentRoleType
        
        ''' <summary>
        ''' CONSIGNEE is 0, so an unset role reads as CONSIGNEE.
        ''' </summary>
        CONSIGNEE
        
        SHIPPER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HazardousCommodityDescriptionProcessingOptionType
        
        INCLUDE_SPECIAL_PROVISIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HazardousCommodityLabelTextOptionType
        
        ''' <summary>
        ''' APPEND is 0, so an unset option reads as APPEND rather than STANDARD.
        ''' </summary>
        APPEND
        
        OVERRIDE
        
        ''' <summary>
        ''' The brackets only escape the name. The member is written as STANDARD.
        ''' </summary>
        [STANDARD]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HazardousCommodityOptionType
        
        BATTERY
        
        HAZARDOUS_MATERIALS
        
        LIMITED_QUANTITIES_COMMODITIES
        
        ORM_D
        
        REPORTABLE_QUANTITIES
        
        SMALL_QUANTITY_EXCEPTION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HazardousCommodityPackingGroupType
        
        ''' <summary>
        ''' Default is a Visual Basic keyword, so the brackets are needed. This member is 0, so an
        ''' unset packing group comes out as DEFAULT on the wire.
        ''' </summary>
        [DEFAULT]
        
        ''' <summary>
        ''' I, II and III are 1, 2 and 3. Their numbers match the Roman numerals only because
        ''' DEFAULT takes 0.
        ''' </summary>
        I
        
        II
        
        III
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HazardousCommodityQuantityType
        
        ''' <summary>
        ''' GROSS is 0 and is what an unset quantity type carries.
        ''' </summary>
        GROSS
        
        NET
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HazardousCommodityRegulationType
        
        ''' <summary>
        ''' ADR is 0, so an unset regulation type reads as ADR.
        ''' </summary>
        ADR
        
        DOT
        
        IATA
        
        ORMD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HazardousContainerPackingType
        
        ALL_PACKED_IN_ONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HomeDeliveryPremiumType
        
        APPOINTMENT
        
        DATE_CERTAIN
        
        EVENING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ImageId
        
        '''<remarks/>
        IMAGE_1
        
        '''<remarks/>
        IMAGE_2
        
        '''<remarks/>
        IMAGE_3
        
        '''<remarks/>
        IMAGE_4
        
        '''<remarks/>
        IMAGE_5
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum InternationalControlledExportType
        
        ''' <summary>
        ''' DEA_036 keeps its leading zero as written, because the member name is the text sent.
        ''' </summary>
        DEA_036
        
        DEA_236
        
        DEA_486
        
        DSP_05
        
        DSP_61
        
        DSP_73
        
        DSP_85
        
        DSP_94
        
        DSP_LICENSE_AGREEMENT
        
        FROM_FOREIGN_TRADE_ZONE
        
        WAREHOUSE_WITHDRAWAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum InternationalDocumentContentType
        
        ''' <summary>
        ''' DERIVED is 0 and is the unset value.
        ''' </summary>
        DERIVED
        
        DOCUMENTS_ONLY
        
        NON_DOCUMENTS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum LabelFormatType
        
        ''' <summary>
        ''' COMMON2D has no underscore, unlike BinaryBarcodeType.COMMON_2D. The two texts differ on
        ''' the wire.
        ''' </summary>
        COMMON2D
        
        FEDEX_FREIGHT_STRAIGHT_BILL_OF_LADING
        
        LABEL_DATA_ONLY
        
        VICS_BILL_OF_LADING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum LabelMaskableDataType
        
        CUSTOMS_VALUE
        
        DUTIES_AND_TAXES_PAYOR_ACCOUNT_NUMBER
        
        SECONDARY_BARCODE
        
        SHIPPER_ACCOUNT_NUMBER
        
        TERMS_AND_CONDITIONS
        
        TRANSPORTATION_CHARGES_PAYOR_ACCOUNT_NUMBER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum LabelOrderType
        
        ''' <summary>
        ''' SHIPPING_LABEL_FIRST is 0 and is the unset order.
        ''' </summary>
        SHIPPING_LABEL_FIRST
        
        SHIPPING_LABEL_LAST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum LabelPrintingOrientationType
        
        ''' <summary>
        ''' BOTTOM_EDGE_OF_TEXT_FIRST is 0, so an unset orientation reads as that, not
        ''' TOP_EDGE_OF_TEXT_FIRST.
        ''' </summary>
        BOTTOM_EDGE_OF_TEXT_FIRST
        
        TOP_EDGE_OF_TEXT_FIRST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum LabelRotationType
        
        ''' <summary>
        ''' LEFT is 0 and NONE is 1. A field never set therefore asks for a LEFT rotation rather
        ''' than NONE.
        ''' </summary>
        LEFT
        
        ''' <summary>
        ''' The brackets only escape the name. It is still written as NONE.
        ''' </summary>
        [NONE]
        
        RIGHT
        
        UPSIDE_DOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum LabelStockType
        
        ''' <summary>
        ''' A dot cannot appear in a Visual Basic identifier. Members whose wire text has a dot
        ''' therefore use a dot-free name plus XmlEnum carrying the real text. PAPER_4X6 is 0 and is
        ''' the unset stock.
        ''' </summary>
        PAPER_4X6
        
        PAPER_4X8
        
        PAPER_4X9
        
        PAPER_6X4
        
        '''<remarks/>
        <XmlEnum("PAPER_7X4.75")>  _
        PAPER_7X475
        
        '''<remarks/>
        <XmlEnum("PAPER_8.5X11_BOTTOM_HALF_LABEL")>  _
        PAPER_85X11_BOTTOM_HALF_LABEL
        
        '''<remarks/>
        <XmlEnum("PAPER_8.5X11_TOP_HALF_LABEL")>  _
        PAPER_85X11_TOP_HALF_LABEL
        
        ''' <summary>
        ''' For the XmlEnum members above, the attribute text is what gets sent and read. Renaming
        ''' the identifier is invisible on the wire, but editing the attribute string changes the
        ''' value.
        ''' </summary>
        PAPER_LETTER
        
        ''' <summary>
        ''' STOCK_4X6 and PAPER_4X6 are separate members and separate wire values.
        ''' </summary>
        STOCK_4X6
        
        '''<remarks/>
        <XmlEnum("STOCK_4X6.75_LEADING_DOC_TAB")>  _
        STOCK_4X675_LEADING_DOC_TAB
        
        '''<remarks/>
        <XmlEnum("STOCK_4X6.75_TRAILING_DOC_TAB")>  _
        STOCK_4X675_TRAILING_DOC_TAB
        
        STOCK_4X8
        
        ''' <summary>
        ''' No XmlEnum is needed here because the name has no dot. Compare the 4X6.75 members just
        ''' above.
        ''' </summary>
        STOCK_4X9_LEADING_DOC_TAB
        
        STOCK_4X9_TRAILING_DOC_TAB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum LiabilityCoverageType
        
        ''' <summary>
        ''' New is a Visual Basic keyword, hence the brackets. The member is 0 and is written as
        ''' NEW.
        ''' </summary>
        [NEW]
        
        USED_OR_RECONDITIONED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum LinearUnits
        
        ''' <summary>
        ''' CM is 0, so an unset unit reads as centimetres, not inches.
        ''' </summary>
        CM
        
        ''' <summary>
        ''' In is a Visual Basic keyword, hence the brackets. The member is written as IN.
        ''' </summary>
        [IN]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum MinimumChargeType
        
        ''' <summary>
        ''' CUSTOMER is 0 and is the unset value.
        ''' </summary>
        CUSTOMER
        
        CUSTOMER_FREIGHT_WEIGHT
        
        EARNED_DISCOUNT
        
        MIXED
        
        RATE_SCALE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum NaftaImporterSpecificationType
        
        ''' <summary>
        ''' IMPORTER_OF_RECORD is 0 and is the unset value. UNKNOWN is 2, not 0.
        ''' </summary>
        IMPORTER_OF_RECORD
        
        RECIPIENT
        
        UNKNOWN
        
        VARIOUS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum NaftaNetCostMethodCode
        
        ''' <summary>
        ''' NC is 0 and NO is 1. Both texts are sent exactly as the member names.
        ''' </summary>
        NC
        
        NO
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum NaftaPreferenceCriterionCode
        
        ''' <summary>
        ''' The single letters are the wire text. A is 0 and is the unset value.
        ''' </summary>
        A
        
        B
        
        C
        
        D
        
        E
        
        F
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum NaftaProducerDeterminationCode
        
        ''' <summary>
        ''' NO_1 is 0 and YES is 3. An unset field therefore carries NO_1.
        ''' </summary>
        NO_1
        
        NO_2
        
        NO_3
        
        YES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum NaftaProducerSpecificationType
        
        ''' <summary>
        ''' AVAILABLE_UPON_REQUEST is 0 and UNKNOWN is 4. An unset field therefore does not mean
        ''' UNKNOWN.
        ''' </summary>
        AVAILABLE_UPON_REQUEST
        
        MULTIPLE_SPECIFIED
        
        SAME
        
        SINGLE_SPECIFIED
        
        UNKNOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum NotificationSeverityType
        
        '''<remarks/>
        [ERROR]
        
        '''<remarks/>
        FAILURE
        
        '''<remarks/>
        NOTE
        
        '''<remarks/>
        SUCCESS
        
        '''<remarks/>
        WARNING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RatedWeightMethod
        
        '''<remarks/>
        ACTUAL
        
        '''<remarks/>
        AVERAGE_PACKAGE_WEIGHT_MINIMUM
        
        '''<remarks/>
        BALLOON
        
        '''<remarks/>
        DEFAULT_WEIGHT_APPLIED
        
        '''<remarks/>
        [DIM]
        
        '''<remarks/>
        FREIGHT_MINIMUM
        
        '''<remarks/>
        MIXED
        
        '''<remarks/>
        OVERSIZE
        
        '''<remarks/>
        OVERSIZE_1
        
        '''<remarks/>
        OVERSIZE_2
        
        '''<remarks/>
        OVERSIZE_3
        
        '''<remarks/>
        PACKAGING_MINIMUM
        
        '''<remarks/>
        WEIGHT_BREAK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RebateType
        
        '''<remarks/>
        BONUS
        
        '''<remarks/>
        EARNED
        
        '''<remarks/>
        OTHER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RecipientCustomsIdType
        
        '''<remarks/>
        COMPANY
        
        '''<remarks/>
        INDIVIDUAL
        
        '''<remarks/>
        PASSPORT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RecommendedDocumentType
        
        '''<remarks/>
        ANTIQUE_STATEMENT_EUROPEAN_UNION
        
        '''<remarks/>
        ANTIQUE_STATEMENT_UNITED_STATES
        
        '''<remarks/>
        ASSEMBLER_DECLARATION
        
        '''<remarks/>
        BEARING_WORKSHEET
        
        '''<remarks/>
        CERTIFICATE_OF_SHIPMENTS_TO_SYRIA
        
        '''<remarks/>
        COMMERCIAL_INVOICE_FOR_THE_CARIBBEAN_COMMON_MARKET
        
        '''<remarks/>
        CONIFEROUS_SOLID_WOOD_PACKAGING_MATERIAL_TO_THE_PEOPLES_REPUBLIC_OF_CHINA
        
        '''<remarks/>
        DECLARATION_FOR_FREE_ENTRY_OF_RETURNED_AMERICAN_PRODUCTS
        
        '''<remarks/>
        DECLARATION_OF_BIOLOGICAL_STANDARDS
        
        '''<remarks/>
        DECLARATION_OF_IMPORTED_ELECTRONIC_PRODUCTS_SUBJECT_TO_RADIATION_CONTROL_STANDARD
        
        '''<remarks/>
        ELECTRONIC_INTEGRATED_CIRCUIT_WORKSHEET
        
        '''<remarks/>
        FILM_AND_VIDEO_CERTIFICATE
        
        '''<remarks/>
        INTERIM_FOOTWEAR_INVOICE
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_CANADA_ENGLISH
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_CANADA_FRENCH
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_SPANISH
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_UNITED_STATES
        
        '''<remarks/>
        PACKING_LIST
        
        '''<remarks/>
        PRINTED_CIRCUIT_BOARD_WORKSHEET
        
        '''<remarks/>
        REPAIRED_WATCH_BREAKOUT_WORKSHEET
        
        '''<remarks/>
        STATEMENT_REGARDING_THE_IMPORT_OF_RADIO_FREQUENCY_DEVICES
        
        '''<remarks/>
        TOXIC_SUBSTANCES_CONTROL_ACT
        
        '''<remarks/>
        UNITED_STATES_CARIBBEAN_BASIN_TRADE_PARTNERSHIP_ACT_CERTIFICATE_OF_ORIGIN_NON_TEXTILES
        
        '''<remarks/>
        UNITED_STATES_CARIBBEAN_BASIN_TRADE_PARTNERSHIP_ACT_CERTIFICATE_OF_ORIGIN_TEXTILES
        
        '''<remarks/>
        UNITED_STATES_NEW_WATCH_WORKSHEET
        
        '''<remarks/>
        UNITED_STATES_WATCH_REPAIR_DECLARATION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RegulatoryControlType
        
        '''<remarks/>
        EU_CIRCULATION
        
        '''<remarks/>
        FOOD_OR_PERISHABLE
        
        '''<remarks/>
        NAFTA
        
        '''<remarks/>
        NOT_APPLICABLE_FOR_LOW_CUSTOMS_VALUE_EXCEPTION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RegulatoryLabelType
        
        '''<remarks/>
        ALCOHOL_SHIPMENT_LABEL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RelativeVerticalPositionType
        
        '''<remarks/>
        ABOVE
        
        '''<remarks/>
        BELOW
    End Enum
    
    ''' <summary>
    ''' Maps to the RequestedShipment type in the rate XML namespace. No member sets an Order, so
    ''' XmlSerializer writes child elements in the order the properties are declared. Moving a
    ''' property moves its element in the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RequestedShipment
        
        ''' <summary>
        ''' Written as an xs:dateTime, including time of day. It is sent only when
        ''' ShipTimestampSpecified is True.
        ''' </summary>
        Private shipTimestampField As Date
        
        ''' <summary>
        ''' XmlSerializer pairs a value-type member with a Boolean named &lt;Member&gt;Specified.
        ''' When that flag is False, the element is left out of the request. When reading, the flag
        ''' is set True only if the element was present. Setting the value without the flag drops it
        ''' without any error. Every *FieldSpecified field in this file follows the same rule.
        ''' </summary>
        Private shipTimestampFieldSpecified As Boolean
        
        Private dropoffTypeField As DropoffType
        
        Private dropoffTypeFieldSpecified As Boolean
        
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes one sibling element per entry, with no wrapper.
        ''' An array that is Nothing or empty writes nothing. On read, a missing element leaves the
        ''' array as Nothing, not an empty array.
        ''' </summary>
        Private variationOptionsField() As ShipmentVariationOptionDetail
        
        Private totalWeightField As Weight
        
        Private totalInsuredValueField As Money
        
        ''' <summary>
        ''' Reference-type members need no Specified flag. They are omitted whenever they are
        ''' Nothing.
        ''' </summary>
        Private preferredCurrencyField As String
        
        Private shipperField As Party
        
        Private recipientField As Party
        
        Private recipientLocationNumberField As String
        
        Private originField As ContactAndAddress
        
        Private soldToField As Party
        
        Private shippingChargesPaymentField As Payment
        
        Private specialServicesRequestedField As ShipmentSpecialServicesRequested
        
        Private expressFreightDetailField As ExpressFreightDetail
        
        Private freightShipmentDetailField As FreightShipmentDetail
        
        Private deliveryInstructionsField As String
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        Private customsClearanceDetailField As CustomsClearanceDetail
        
        Private pickupDetailField As PickupDetail
        
        Private smartPostDetailField As SmartPostShipmentDetail
        
        ''' <summary>
        ''' False and "not sent" differ here. Setting this to False without
        ''' BlockInsightVisibilitySpecified sends nothing at all.
        ''' </summary>
        Private blockInsightVisibilityField As Boolean
        
        Private blockInsightVisibilityFieldSpecified As Boolean
        
        Private labelSpecificationField As LabelSpecification
        
        Private shippingDocumentSpecificationField As ShippingDocumentSpecification
        
        Private rateRequestTypesField() As RateRequestType
        
        Private edtRequestTypeField As EdtRequestType
        
        Private edtRequestTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The schema type is nonNegativeInteger, but the member is a String. The text is written
        ''' as given, for example "2". No numeric range check happens in this class.
        ''' </summary>
        Private packageCountField As String
        
        Private shipmentOnlyFieldsField() As ShipmentOnlyFieldsType
        
        ''' <summary>
        ''' Unlike the flat arrays, this one is wrapped. It writes a ConfigurationData element that
        ''' contains DangerousGoodsPackageConfigurations children. The items are declared
        ''' non-nillable, so no xsi:nil entries are written for them.
        ''' </summary>
        Private configurationDataField() As DangerousGoodsDetail
        
        ''' <summary>
        ''' Line items are flat repeated RequestedPackageLineItems elements, in array order.
        ''' </summary>
        Private requestedPackageLineItemsField() As RequestedPackageLineItem
        
        '''<remarks/>
        Public Property ShipTimestamp() As Date
            Get
                Return Me.shipTimestampField
            End Get
            Set
                Me.shipTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipTimestampSpecified() As Boolean
            Get
                Return Me.shipTimestampFieldSpecified
            End Get
            Set
                Me.shipTimestampFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DropoffType() As DropoffType
            Get
                Return Me.dropoffTypeField
            End Get
            Set
                Me.dropoffTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DropoffTypeSpecified() As Boolean
            Get
                Return Me.dropoffTypeFieldSpecified
            End Get
            Set
                Me.dropoffTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VariationOptions")>  _
        Public Property VariationOptions() As ShipmentVariationOptionDetail()
            Get
                Return Me.variationOptionsField
            End Get
            Set
                Me.variationOptionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set
                Me.totalWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalInsuredValue() As Money
            Get
                Return Me.totalInsuredValueField
            End Get
            Set
                Me.totalInsuredValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PreferredCurrency() As String
            Get
                Return Me.preferredCurrencyField
            End Get
            Set
                Me.preferredCurrencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Shipper() As Party
            Get
                Return Me.shipperField
            End Get
            Set
                Me.shipperField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecipientLocationNumber() As String
            Get
                Return Me.recipientLocationNumberField
            End Get
            Set
                Me.recipientLocationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Origin() As ContactAndAddress
            Get
                Return Me.originField
            End Get
            Set
                Me.originField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SoldTo() As Party
            Get
                Return Me.soldToField
            End Get
            Set
                Me.soldToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingChargesPayment() As Payment
            Get
                Return Me.shippingChargesPaymentField
            End Get
            Set
                Me.shippingChargesPaymentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialServicesRequested() As ShipmentSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExpressFreightDetail() As ExpressFreightDetail
            Get
                Return Me.expressFreightDetailField
            End Get
            Set
                Me.expressFreightDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightShipmentDetail() As FreightShipmentDetail
            Get
                Return Me.freightShipmentDetailField
            End Get
            Set
                Me.freightShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryInstructions() As String
            Get
                Return Me.deliveryInstructionsField
            End Get
            Set
                Me.deliveryInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableHandlingChargeDetail() As VariableHandlingChargeDetail
            Get
                Return Me.variableHandlingChargeDetailField
            End Get
            Set
                Me.variableHandlingChargeDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomsClearanceDetail() As CustomsClearanceDetail
            Get
                Return Me.customsClearanceDetailField
            End Get
            Set
                Me.customsClearanceDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PickupDetail() As PickupDetail
            Get
                Return Me.pickupDetailField
            End Get
            Set
                Me.pickupDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SmartPostDetail() As SmartPostShipmentDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set
                Me.smartPostDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BlockInsightVisibility() As Boolean
            Get
                Return Me.blockInsightVisibilityField
            End Get
            Set
                Me.blockInsightVisibilityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BlockInsightVisibilitySpecified() As Boolean
            Get
                Return Me.blockInsightVisibilityFieldSpecified
            End Get
            Set
                Me.blockInsightVisibilityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelSpecification() As LabelSpecification
            Get
                Return Me.labelSpecificationField
            End Get
            Set
                Me.labelSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingDocumentSpecification() As ShippingDocumentSpecification
            Get
                Return Me.shippingDocumentSpecificationField
            End Get
            Set
                Me.shippingDocumentSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RateRequestTypes")>  _
        Public Property RateRequestTypes() As RateRequestType()
            Get
                Return Me.rateRequestTypesField
            End Get
            Set
                Me.rateRequestTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EdtRequestType() As EdtRequestType
            Get
                Return Me.edtRequestTypeField
            End Get
            Set
                Me.edtRequestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EdtRequestTypeSpecified() As Boolean
            Get
                Return Me.edtRequestTypeFieldSpecified
            End Get
            Set
                Me.edtRequestTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set
                Me.packageCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentOnlyFields")>  _
        Public Property ShipmentOnlyFields() As ShipmentOnlyFieldsType()
            Get
                Return Me.shipmentOnlyFieldsField
            End Get
            Set
                Me.shipmentOnlyFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("DangerousGoodsPackageConfigurations", IsNullable:=false)>  _
        Public Property ConfigurationData() As DangerousGoodsDetail()
            Get
                Return Me.configurationDataField
            End Get
            Set
                Me.configurationDataField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RequestedPackageLineItems")>  _
        Public Property RequestedPackageLineItems() As RequestedPackageLineItem()
            Get
                Return Me.requestedPackageLineItemsField
            End Get
            Set
                Me.requestedPackageLineItemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RequestedShippingDocumentType
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        CUSTOMER_SPECIFIED_LABELS
        
        '''<remarks/>
        CUSTOM_PACKAGE_DOCUMENT
        
        '''<remarks/>
        CUSTOM_SHIPMENT_DOCUMENT
        
        '''<remarks/>
        DANGEROUS_GOODS_SHIPPERS_DECLARATION
        
        '''<remarks/>
        EXPORT_DECLARATION
        
        '''<remarks/>
        FREIGHT_ADDRESS_LABEL
        
        '''<remarks/>
        GENERAL_AGENCY_AGREEMENT
        
        '''<remarks/>
        LABEL
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        OP_900
        
        '''<remarks/>
        PRO_FORMA_INVOICE
        
        '''<remarks/>
        RETURN_INSTRUCTIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ReturnEMailAllowedSpecialServiceType
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ReturnType
        
        '''<remarks/>
        FEDEX_TAG
        
        '''<remarks/>
        PENDING
        
        '''<remarks/>
        PRINT_RETURN_LABEL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ReturnedRateType
        
        '''<remarks/>
        INCENTIVE
        
        '''<remarks/>
        PAYOR_ACCOUNT_PACKAGE
        
        '''<remarks/>
        PAYOR_ACCOUNT_SHIPMENT
        
        '''<remarks/>
        PAYOR_LIST_PACKAGE
        
        '''<remarks/>
        PAYOR_LIST_SHIPMENT
        
        '''<remarks/>
        PREFERRED_ACCOUNT_PACKAGE
        
        '''<remarks/>
        PREFERRED_ACCOUNT_SHIPMENT
        
        '''<remarks/>
        PREFERRED_LIST_PACKAGE
        
        '''<remarks/>
        PREFERRED_LIST_SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RotationType
        
        '''<remarks/>
        LEFT
        
        '''<remarks/>
        NONE
        
        '''<remarks/>
        RIGHT
        
        '''<remarks/>
        UPSIDE_DOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SecondaryBarcodeType
        
        '''<remarks/>
        COMMON_2D
        
        '''<remarks/>
        NONE
        
        '''<remarks/>
        SSCC_18
        
        '''<remarks/>
        USPS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ServiceType
        
        '''<remarks/>
        EUROPE_FIRST_INTERNATIONAL_PRIORITY
        
        '''<remarks/>
        FEDEX_1_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_2_DAY
        
        '''<remarks/>
        FEDEX_2_DAY_AM
        
        '''<remarks/>
        FEDEX_2_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_3_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_DISTANCE_DEFERRED
        
        '''<remarks/>
        FEDEX_EXPRESS_SAVER
        
        '''<remarks/>
        FEDEX_FIRST_FREIGHT
        
        '''<remarks/>
        FEDEX_FREIGHT_ECONOMY
        
        '''<remarks/>
        FEDEX_FREIGHT_PRIORITY
        
        '''<remarks/>
        FEDEX_GROUND
        
        '''<remarks/>
        FEDEX_NEXT_DAY_AFTERNOON
        
        '''<remarks/>
        FEDEX_NEXT_DAY_EARLY_MORNING
        
        '''<remarks/>
        FEDEX_NEXT_DAY_END_OF_DAY
        
        '''<remarks/>
        FEDEX_NEXT_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_NEXT_DAY_MID_MORNING
        
        '''<remarks/>
        FIRST_OVERNIGHT
        
        '''<remarks/>
        GROUND_HOME_DELIVERY
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY_FREIGHT
        
        '''<remarks/>
        INTERNATIONAL_FIRST
        
        '''<remarks/>
        INTERNATIONAL_PRIORITY
        
        '''<remarks/>
        INTERNATIONAL_PRIORITY_FREIGHT
        
        '''<remarks/>
        PRIORITY_OVERNIGHT
        
        '''<remarks/>
        SAME_DAY
        
        '''<remarks/>
        SAME_DAY_CITY
        
        '''<remarks/>
        SMART_POST
        
        '''<remarks/>
        STANDARD_OVERNIGHT
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShipmentSpecialServiceType
        
        '''<remarks/>
        BROKER_SELECT_OPTION
        
        '''<remarks/>
        CALL_BEFORE_DELIVERY
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        CUSTOM_DELIVERY_WINDOW
        
        '''<remarks/>
        DANGEROUS_GOODS
        
        '''<remarks/>
        DO_NOT_BREAK_DOWN_PALLETS
        
        '''<remarks/>
        DO_NOT_STACK_PALLETS
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        EAST_COAST_SPECIAL
        
        '''<remarks/>
        ELECTRONIC_TRADE_DOCUMENTS
        
        '''<remarks/>
        EMAIL_NOTIFICATION
        
        '''<remarks/>
        EXTREME_LENGTH
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FOOD
        
        '''<remarks/>
        FREIGHT_GUARANTEE
        
        '''<remarks/>
        FREIGHT_TO_COLLECT
        
        '''<remarks/>
        FUTURE_DAY_SHIPMENT
        
        '''<remarks/>
        HOLD_AT_LOCATION
        
        '''<remarks/>
        HOME_DELIVERY_PREMIUM
        
        '''<remarks/>
        INSIDE_DELIVERY
        
        '''<remarks/>
        INSIDE_PICKUP
        
        '''<remarks/>
        INTERNATIONAL_CONTROLLED_EXPORT_SERVICE
        
        '''<remarks/>
        INTERNATIONAL_TRAFFIC_IN_ARMS_REGULATIONS
        
        '''<remarks/>
        LIFTGATE_DELIVERY
        
        '''<remarks/>
        LIFTGATE_PICKUP
        
        '''<remarks/>
        LIMITED_ACCESS_DELIVERY
        
        '''<remarks/>
        LIMITED_ACCESS_PICKUP
        
        '''<remarks/>
        PENDING_SHIPMENT
        
        '''<remarks/>
        PHARMACY_DELIVERY
        
        '''<remarks/>
        POISON
        
        '''<remarks/>
        PROTECTION_FROM_FREEZING
        
        '''<remarks/>
        RETURNS_CLEARANCE
        
        '''<remarks/>
        RETURN_SHIPMENT
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
        
        '''<remarks/>
        TOP_LOAD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentDispositionType
        
        '''<remarks/>
        CONFIRMED
        
        '''<remarks/>
        DEFERRED_QUEUED
        
        '''<remarks/>
        DEFERRED_RETURNED
        
        '''<remarks/>
        DEFERRED_STORED
        
        '''<remarks/>
        EMAILED
        
        '''<remarks/>
        QUEUED
        
        '''<remarks/>
        RETURNED
        
        '''<remarks/>
        STORED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentEMailGroupingType
        
        '''<remarks/>
        BY_RECIPIENT
        
        '''<remarks/>
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentGroupingType
        
        '''<remarks/>
        CONSOLIDATED_BY_DOCUMENT_TYPE
        
        '''<remarks/>
        INDIVIDUAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentImageType
        
        '''<remarks/>
        DPL
        
        '''<remarks/>
        EPL2
        
        '''<remarks/>
        PDF
        
        '''<remarks/>
        PNG
        
        '''<remarks/>
        ZPLII
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentStockType
        
        '''<remarks/>
        OP_900_LG_B
        
        '''<remarks/>
        OP_900_LL_B
        
        '''<remarks/>
        PAPER_4X6
        
        '''<remarks/>
        PAPER_LETTER
        
        '''<remarks/>
        STOCK_4X6
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("STOCK_4X6.75_LEADING_DOC_TAB")>  _
        STOCK_4X675_LEADING_DOC_TAB
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("STOCK_4X6.75_TRAILING_DOC_TAB")>  _
        STOCK_4X675_TRAILING_DOC_TAB
        
        '''<remarks/>
        STOCK_4X8
        
        '''<remarks/>
        STOCK_4X9_LEADING_DOC_TAB
        
        '''<remarks/>
        STOCK_4X9_TRAILING_DOC_TAB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SignatureOptionType
        
        '''<remarks/>
        ADULT
        
        '''<remarks/>
        DIRECT
        
        '''<remarks/>
        INDIRECT
        
        '''<remarks/>
        NO_SIGNATURE_REQUIRED
        
        '''<remarks/>
        SERVICE_DEFAULT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SmartPostAncillaryEndorsementType
        
        '''<remarks/>
        ADDRESS_CORRECTION
        
        '''<remarks/>
        CARRIER_LEAVE_IF_NO_RESPONSE
        
        '''<remarks/>
        CHANGE_SERVICE
        
        '''<remarks/>
        FORWARDING_SERVICE
        
        '''<remarks/>
        RETURN_SERVICE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SmartPostIndiciaType
        
        '''<remarks/>
        MEDIA_MAIL
        
        '''<remarks/>
        PARCEL_RETURN
        
        '''<remarks/>
        PARCEL_SELECT
        
        '''<remarks/>
        PRESORTED_BOUND_PRINTED_MATTER
        
        '''<remarks/>
        PRESORTED_STANDARD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SmartPostShipmentProcessingOptionType
        
        '''<remarks/>
        GROUND_TRACKING_NUMBER_REQUESTED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SpecialRatingAppliedType
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FIXED_FUEL_SURCHARGE
        
        '''<remarks/>
        IMPORT_PRICING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SurchargeLevelType
        
        '''<remarks/>
        PACKAGE
        
        '''<remarks/>
        SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SurchargeType
        
        '''<remarks/>
        ADDITIONAL_HANDLING
        
        '''<remarks/>
        ANCILLARY_FEE
        
        '''<remarks/>
        APPOINTMENT_DELIVERY
        
        '''<remarks/>
        BROKER_SELECT_OPTION
        
        '''<remarks/>
        CANADIAN_DESTINATION
        
        '''<remarks/>
        CLEARANCE_ENTRY_FEE
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        CUT_FLOWERS
        
        '''<remarks/>
        DANGEROUS_GOODS
        
        '''<remarks/>
        DELIVERY_AREA
        
        '''<remarks/>
        DELIVERY_CONFIRMATION
        
        '''<remarks/>
        DOCUMENTATION_FEE
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        EMAIL_LABEL
        
        '''<remarks/>
        EUROPE_FIRST
        
        '''<remarks/>
        EXCESS_VALUE
        
        '''<remarks/>
        EXHIBITION
        
        '''<remarks/>
        EXPORT
        
        '''<remarks/>
        EXTRA_SURFACE_HANDLING_CHARGE
        
        '''<remarks/>
        EXTREME_LENGTH
        
        '''<remarks/>
        FEDEX_INTRACOUNTRY_FEES
        
        '''<remarks/>
        FEDEX_TAG
        
        '''<remarks/>
        FICE
        
        '''<remarks/>
        FLATBED
        
        '''<remarks/>
        FREIGHT_GUARANTEE
        
        '''<remarks/>
        FREIGHT_ON_VALUE
        
        '''<remarks/>
        FREIGHT_TO_COLLECT
        
        '''<remarks/>
        FUEL
        
        '''<remarks/>
        HOLD_AT_LOCATION
        
        '''<remarks/>
        HOME_DELIVERY_APPOINTMENT
        
        '''<remarks/>
        HOME_DELIVERY_DATE_CERTAIN
        
        '''<remarks/>
        HOME_DELIVERY_EVENING
        
        '''<remarks/>
        INSIDE_DELIVERY
        
        '''<remarks/>
        INSIDE_PICKUP
        
        '''<remarks/>
        INSURED_VALUE
        
        '''<remarks/>
        INTERHAWAII
        
        '''<remarks/>
        LIFTGATE_DELIVERY
        
        '''<remarks/>
        LIFTGATE_PICKUP
        
        '''<remarks/>
        LIMITED_ACCESS_DELIVERY
        
        '''<remarks/>
        LIMITED_ACCESS_PICKUP
        
        '''<remarks/>
        METRO_DELIVERY
        
        '''<remarks/>
        METRO_PICKUP
        
        '''<remarks/>
        NON_MACHINABLE
        
        '''<remarks/>
        OFFSHORE
        
        '''<remarks/>
        ON_CALL_PICKUP
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        OUT_OF_DELIVERY_AREA
        
        '''<remarks/>
        OUT_OF_PICKUP_AREA
        
        '''<remarks/>
        OVERSIZE
        
        '''<remarks/>
        OVER_DIMENSION
        
        '''<remarks/>
        PIECE_COUNT_VERIFICATION
        
        '''<remarks/>
        PRE_DELIVERY_NOTIFICATION
        
        '''<remarks/>
        PRIORITY_ALERT
        
        '''<remarks/>
        PROTECTION_FROM_FREEZING
        
        '''<remarks/>
        REGIONAL_MALL_DELIVERY
        
        '''<remarks/>
        REGIONAL_MALL_PICKUP
        
        '''<remarks/>
        REROUTE
        
        '''<remarks/>
        RESCHEDULE
        
        '''<remarks/>
        RESIDENTIAL_DELIVERY
        
        '''<remarks/>
        RESIDENTIAL_PICKUP
        
        '''<remarks/>
        RETURN_LABEL
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
        
        '''<remarks/>
        SIGNATURE_OPTION
        
        '''<remarks/>
        TARP
        
        '''<remarks/>
        THIRD_PARTY_CONSIGNEE
        
        '''<remarks/>
        TRANSMART_SERVICE_FEE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TaxType
        
        '''<remarks/>
        EXPORT
        
        '''<remarks/>
        GST
        
        '''<remarks/>
        HST
        
        '''<remarks/>
        INTRACOUNTRY
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PST
        
        '''<remarks/>
        VAT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TaxesOrMiscellaneousChargeType
        
        '''<remarks/>
        COMMISSIONS
        
        '''<remarks/>
        DISCOUNTS
        
        '''<remarks/>
        HANDLING_FEES
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        ROYALTIES_AND_LICENSE_FEES
        
        '''<remarks/>
        TAXES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TinType
        
        '''<remarks/>
        BUSINESS_NATIONAL
        
        '''<remarks/>
        BUSINESS_STATE
        
        '''<remarks/>
        PERSONAL_NATIONAL
        
        '''<remarks/>
        PERSONAL_STATE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TrackingIdType
        
        '''<remarks/>
        EXPRESS
        
        '''<remarks/>
        FEDEX
        
        '''<remarks/>
        GROUND
        
        '''<remarks/>
        USPS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TransitTimeType
        
        '''<remarks/>
        EIGHTEEN_DAYS
        
        '''<remarks/>
        EIGHT_DAYS
        
        '''<remarks/>
        ELEVEN_DAYS
        
        '''<remarks/>
        FIFTEEN_DAYS
        
        '''<remarks/>
        FIVE_DAYS
        
        '''<remarks/>
        FOURTEEN_DAYS
        
        '''<remarks/>
        FOUR_DAYS
        
        '''<remarks/>
        NINETEEN_DAYS
        
        '''<remarks/>
        NINE_DAYS
        
        '''<remarks/>
        ONE_DAY
        
        '''<remarks/>
        SEVENTEEN_DAYS
        
        '''<remarks/>
        SEVEN_DAYS
        
        '''<remarks/>
        SIXTEEN_DAYS
        
        '''<remarks/>
        SIX_DAYS
        
        '''<remarks/>
        TEN_DAYS
        
        '''<remarks/>
        THIRTEEN_DAYS
        
        '''<remarks/>
        THREE_DAYS
        
        '''<remarks/>
        TWELVE_DAYS
        
        '''<remarks/>
        TWENTY_DAYS
        
        '''<remarks/>
        TWO_DAYS
        
        '''<remarks/>
        UNKNOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum UploadDocumentIdProducer
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        FEDEX_CAFE
        
        '''<remarks/>
        FEDEX_CSHP
        
        '''<remarks/>
        FEDEX_FXRS
        
        '''<remarks/>
        FEDEX_GSMW
        
        '''<remarks/>
        FEDEX_GTM
        
        '''<remarks/>
        FEDEX_INET
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum UploadDocumentProducerType
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        FEDEX_CAFE
        
        '''<remarks/>
        FEDEX_CLS
        
        '''<remarks/>
        FEDEX_FIDT
        
        '''<remarks/>
        FEDEX_FXRS
        
        '''<remarks/>
        FEDEX_GSMW
        
        '''<remarks/>
        FEDEX_GTM
        
        '''<remarks/>
        OTHER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum UploadDocumentType
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        ETD_LABEL
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PRO_FORMA_INVOICE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum VolumeUnits
        
        '''<remarks/>
        CUBIC_FT
        
        '''<remarks/>
        CUBIC_M
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum WeightUnits
        
        '''<remarks/>
        KG
        
        '''<remarks/>
        LB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getRatesCompletedEventHandler(ByVal sender As Object, ByVal e As getRatesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DropoffType
        
        BUSINESS_SERVICE_CENTER
        
        DROP_BOX
        
        REGULAR_PICKUP
        
        REQUEST_COURIER
        
        ''' <summary>
        ''' The brackets only escape the identifier. The value is written as STATION.
        ''' </summary>
        [STATION]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum EdtRequestType
        
        ''' <summary>
        ''' ALL is 0, so a field left unset asks for ALL rather than NONE.
        ''' </summary>
        ALL
        
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ExpressRegionCode
        
        '''<remarks/>
        APAC
        
        '''<remarks/>
        CA
        
        '''<remarks/>
        EMEA
        
        '''<remarks/>
        LAC
        
        '''<remarks/>
        US
    End Enum
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Class getRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the operation's return values in order. For getRates, index 0 is the RateReply. It
        ''' may be Nothing when the call failed or was cancelled.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these arguments. The exception, cancelled
        ''' flag and user state go to the base class, which owns them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RateReply
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, and
                ' InvalidOperationException when it was cancelled. It must stay ahead of the cast,
                ' or a failed call would surface as a null or index error instead.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType performs a runtime conversion. A reply of any
                ' other type throws InvalidCastException here.
                Return CType(Me.results(0),RateReply)
            End Get
        End Property
    End Class
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DistanceUnits
        
        '''<remarks/>
        KM
        
        '''<remarks/>
        MI
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FlatbedTrailerOption
        
        '''<remarks/>
        OVER_DIMENSION
        
        '''<remarks/>
        TARP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightServiceSchedulingType
        
        '''<remarks/>
        LIMITED
        
        '''<remarks/>
        STANDARD
        
        '''<remarks/>
        WEEKEND_SPECIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum NetExplosiveClassificationType
        
        '''<remarks/>
        NET_EXPLOSIVE_CONTENT
        
        '''<remarks/>
        NET_EXPLOSIVE_MASS
        
        '''<remarks/>
        NET_EXPLOSIVE_QUANTITY
        
        '''<remarks/>
        NET_EXPLOSIVE_WEIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum OversizeClassType
        
        '''<remarks/>
        OVERSIZE_1
        
        '''<remarks/>
        OVERSIZE_2
        
        '''<remarks/>
        OVERSIZE_3
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PackageSpecialServiceType
        
        '''<remarks/>
        ALCOHOL
        
        '''<remarks/>
        APPOINTMENT_DELIVERY
        
        '''<remarks/>
        BATTERY
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        DANGEROUS_GOODS
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        NON_STANDARD_CONTAINER
        
        '''<remarks/>
        PIECE_COUNT_VERIFICATION
        
        '''<remarks/>
        PRIORITY_ALERT
        
        '''<remarks/>
        SIGNATURE_OPTION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PackagingType
        
        '''<remarks/>
        FEDEX_10KG_BOX
        
        '''<remarks/>
        FEDEX_25KG_BOX
        
        '''<remarks/>
        FEDEX_BOX
        
        '''<remarks/>
        FEDEX_ENVELOPE
        
        '''<remarks/>
        FEDEX_EXTRA_LARGE_BOX
        
        '''<remarks/>
        FEDEX_LARGE_BOX
        
        '''<remarks/>
        FEDEX_MEDIUM_BOX
        
        '''<remarks/>
        FEDEX_PAK
        
        '''<remarks/>
        FEDEX_SMALL_BOX
        
        '''<remarks/>
        FEDEX_TUBE
        
        '''<remarks/>
        YOUR_PACKAGING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PageQuadrantType
        
        '''<remarks/>
        BOTTOM_LEFT
        
        '''<remarks/>
        BOTTOM_RIGHT
        
        '''<remarks/>
        TOP_LEFT
        
        '''<remarks/>
        TOP_RIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PaymentType
        
        '''<remarks/>
        ACCOUNT
        
        '''<remarks/>
        COLLECT
        
        '''<remarks/>
        RECIPIENT
        
        '''<remarks/>
        SENDER
        
        '''<remarks/>
        THIRD_PARTY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PendingShipmentProcessingOptionType
        
        '''<remarks/>
        ALLOW_MODIFICATIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PendingShipmentType
        
        '''<remarks/>
        EMAIL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PhysicalFormType
        
        '''<remarks/>
        GAS
        
        '''<remarks/>
        LIQUID
        
        '''<remarks/>
        SOLID
        
        '''<remarks/>
        SPECIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PhysicalPackagingType
        
        '''<remarks/>
        BAG
        
        '''<remarks/>
        BARREL
        
        '''<remarks/>
        BASKET
        
        '''<remarks/>
        BOX
        
        '''<remarks/>
        BUCKET
        
        '''<remarks/>
        BUNDLE
        
        '''<remarks/>
        CARTON
        
        '''<remarks/>
        [CASE]
        
        '''<remarks/>
        CONTAINER
        
        '''<remarks/>
        CRATE
        
        '''<remarks/>
        CYLINDER
        
        '''<remarks/>
        DRUM
        
        '''<remarks/>
        ENVELOPE
        
        '''<remarks/>
        HAMPER
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PAIL
        
        '''<remarks/>
        PALLET
        
        '''<remarks/>
        PIECE
        
        '''<remarks/>
        REEL
        
        '''<remarks/>
        ROLL
        
        '''<remarks/>
        SKID
        
        '''<remarks/>
        TANK
        
        '''<remarks/>
        TUBE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PickupRequestSourceType
        
        '''<remarks/>
        AUTOMATION
        
        '''<remarks/>
        CUSTOMER_SERVICE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PickupRequestType
        
        '''<remarks/>
        FUTURE_DAY
        
        '''<remarks/>
        SAME_DAY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PricingCodeType
        
        '''<remarks/>
        ACTUAL
        
        '''<remarks/>
        ALTERNATE
        
        '''<remarks/>
        BASE
        
        '''<remarks/>
        HUNDREDWEIGHT
        
        '''<remarks/>
        HUNDREDWEIGHT_ALTERNATE
        
        '''<remarks/>
        INTERNATIONAL_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY_SERVICE
        
        '''<remarks/>
        LTL_FREIGHT
        
        '''<remarks/>
        PACKAGE
        
        '''<remarks/>
        SHIPMENT
        
        '''<remarks/>
        SHIPMENT_FIVE_POUND_OPTIONAL
        
        '''<remarks/>
        SHIPMENT_OPTIONAL
        
        '''<remarks/>
        SPECIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PriorityAlertEnhancementType
        
        '''<remarks/>
        PRIORITY_ALERT_PLUS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PurposeOfShipmentType
        
        '''<remarks/>
        GIFT
        
        '''<remarks/>
        NOT_SOLD
        
        '''<remarks/>
        PERSONAL_EFFECTS
        
        '''<remarks/>
        REPAIR_AND_RETURN
        
        '''<remarks/>
        SAMPLE
        
        '''<remarks/>
        SOLD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RadioactiveContainerClassType
        
        '''<remarks/>
        EXCEPTED_PACKAGE
        
        '''<remarks/>
        INDUSTRIAL_IP1
        
        '''<remarks/>
        INDUSTRIAL_IP2
        
        '''<remarks/>
        INDUSTRIAL_IP3
        
        '''<remarks/>
        TYPE_A
        
        '''<remarks/>
        TYPE_B_M
        
        '''<remarks/>
        TYPE_B_U
        
        '''<remarks/>
        TYPE_C
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RadioactivityUnitOfMeasure
        
        '''<remarks/>
        BQ
        
        '''<remarks/>
        GBQ
        
        '''<remarks/>
        KBQ
        
        '''<remarks/>
        MBQ
        
        '''<remarks/>
        PBQ
        
        '''<remarks/>
        TBQ
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RateDimensionalDivisorType
        
        '''<remarks/>
        COUNTRY
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PRODUCT
        
        '''<remarks/>
        WAIVED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RateDiscountType
        
        '''<remarks/>
        BONUS
        
        '''<remarks/>
        COUPON
        
        '''<remarks/>
        EARNED
        
        '''<remarks/>
        INCENTIVE
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        VOLUME
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RateElementBasisType
        
        '''<remarks/>
        BASE_CHARGE
        
        '''<remarks/>
        NET_CHARGE
        
        '''<remarks/>
        NET_CHARGE_EXCLUDING_TAXES
        
        '''<remarks/>
        NET_FREIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RateRequestType
        
        '''<remarks/>
        LIST
        
        '''<remarks/>
        NONE
        
        '''<remarks/>
        PREFERRED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RateTypeBasisType
        
        '''<remarks/>
        ACCOUNT
        
        '''<remarks/>
        LIST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RequiredShippingDocumentType
        
        '''<remarks/>
        CANADIAN_B13A
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        INTERNATIONAL_AIRWAY_BILL
        
        '''<remarks/>
        MAIL_SERVICE_AIRWAY_BILL
        
        '''<remarks/>
        SHIPPERS_EXPORT_DECLARATION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ServiceOptionType
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FREIGHT_GUARANTEE
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SMART_POST_ALLOWED_INDICIA
        
        '''<remarks/>
        SMART_POST_HUB_ID
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShipmentOnlyFieldsType
        
        '''<remarks/>
        DIMENSIONS
        
        '''<remarks/>
        INSURED_VALUE
        
        '''<remarks/>
        WEIGHT
    End Enum

End Namespace
