Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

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
    
End Namespace
