' Plain data classes describe currency rates, freight rate details and charges, discounts,
' rebates, surcharges, taxes and per-commodity taxes for XML messages in the OpenShip namespace,
' and XmlSerializer maps them to and from elements. Each class only stores values in private
' fields behind public properties, with no logic or validation. Objects nest by reference:
' FreightRateDetail holds arrays of FreightBaseCharge and FreightRateNotation, and several classes
' carry Money, Weight or enum members. For each value-type member the serializer reads a paired,
' ignored XxxSpecified flag to decide whether the element is written, so callers must set both the
' value and its flag.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip
    
    ''' <summary>
    ''' XmlType puts every element of this type in the OpenShip namespace, so a reader expecting
    ''' another namespace will not match it; Serializable also allows runtime serialization, and
    ''' DebuggerStepThrough makes the debugger step over these trivial accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class CurrencyExchangeRate
        
        ''' <summary>
        ''' String members have no Specified flag, because the serializer already leaves out the
        ''' element when the field is Nothing.
        ''' </summary>
        Private fromCurrencyField As String
        
        Private intoCurrencyField As String
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so on its own a default of 0 could not be told apart from
        ''' an absent Rate; rateFieldSpecified carries that distinction.
        ''' </summary>
        Private rateField As Decimal
        
        ''' <summary>
        ''' The serializer sets this to True when it reads a Rate element, so after deserialization
        ''' False means the message had no rate, not a rate of zero.
        ''' </summary>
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
        
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, while its name, Rate plus Specified, binds it
        ''' to Rate. For example, setting Rate to 1.25 and leaving RateSpecified False writes no
        ''' Rate element at all.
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
    
    ''' <summary>
    ''' The quote number, quote type, calculation type and two arrays are independent; nothing here
    ''' checks that they agree with each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class FreightRateDetail
        
        Private quoteNumberField As String
        
        ''' <summary>
        ''' An enum field starts at its zero value, which is also a valid value, so
        ''' quoteTypeFieldSpecified decides whether QuoteType is sent.
        ''' </summary>
        Private quoteTypeField As FreightRateQuoteType
        
        Private quoteTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pattern as QuoteType: BaseChargeCalculation is written only when
        ''' BaseChargeCalculationSpecified is True.
        ''' </summary>
        Private baseChargeCalculationField As FreightBaseChargeCalculationType
        
        Private baseChargeCalculationFieldSpecified As Boolean
        
        ''' <summary>
        ''' The arrays stay Nothing until assigned; a Nothing array writes no elements, and a
        ''' document with no matching elements leaves it Nothing rather than empty.
        ''' </summary>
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
        
        ''' <summary>
        ''' Set this together with QuoteType; assigning QuoteType alone leaves the element out of
        ''' the request.
        ''' </summary>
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
        ''' XmlElement with an array makes each item a repeated sibling element with no wrapper; for
        ''' example, two charges become two consecutive BaseCharges elements directly inside the
        ''' parent.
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
        ''' Notations follows the same rule, one Notations element per array item, so an empty array
        ''' and Nothing both produce no elements.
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
    ''' One charge line pairs two class values, an NMFC code, a weight, a charge rate with its
    ''' basis, and an extended amount; nothing here computes ExtendedAmount from the other members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class FreightBaseCharge
        
        ''' <summary>
        ''' FreightClass and RatedAsClass share one enum type but each has its own flag, so either
        ''' may be sent without the other.
        ''' </summary>
        Private freightClassField As FreightClassType
        
        Private freightClassFieldSpecified As Boolean
        
        Private ratedAsClassField As FreightClassType
        
        Private ratedAsClassFieldSpecified As Boolean
        
        Private nmfcCodeField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Weight and Money are reference types, so they need no flag and are omitted whenever left
        ''' Nothing.
        ''' </summary>
        Private weightField As Weight
        
        Private chargeRateField As Money
        
        ''' <summary>
        ''' ChargeBasis is an enum, so it is written only when chargeBasisFieldSpecified is True.
        ''' </summary>
        Private chargeBasisField As FreightChargeBasisType
        
        Private chargeBasisFieldSpecified As Boolean
        
        Private extendedAmountField As Money
        
        Public Property FreightClass() As FreightClassType
            Get
                Return Me.freightClassField
            End Get
            Set
                Me.freightClassField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this to True on reading a FreightClass element; clearing it before
        ''' sending drops FreightClass even when a value is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightClassSpecified() As Boolean
            Get
                Return Me.freightClassFieldSpecified
            End Get
            Set
                Me.freightClassFieldSpecified = value
            End Set
        End Property
        
        Public Property RatedAsClass() As FreightClassType
            Get
                Return Me.ratedAsClassField
            End Get
            Set
                Me.ratedAsClassField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same binding for RatedAsClass; each flag governs only the property whose name it
        ''' extends.
        ''' </summary>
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
        
        Public Property ChargeBasis() As FreightChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set
                Me.chargeBasisField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Leaving this False while setting ChargeBasis sends the charge with no basis element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisSpecified() As Boolean
            Get
                Return Me.chargeBasisFieldSpecified
            End Get
            Set
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property
        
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
    ''' Both members are strings, so there are no Specified flags and Nothing simply omits the
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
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
    ''' A discount can carry an Amount, a Percent, both or neither; no rule here requires one or
    ''' ties one to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class RateDiscount
        
        ''' <summary>
        ''' The discount type enum defaults to its zero value, so rateDiscountTypeFieldSpecified
        ''' marks whether it is real.
        ''' </summary>
        Private rateDiscountTypeField As RateDiscountType
        
        Private rateDiscountTypeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        ''' <summary>
        ''' Percent is a Decimal, so a true zero percent is sent only when percentFieldSpecified is
        ''' True; otherwise 0 and absent look the same in memory.
        ''' </summary>
        Private percentField As Decimal
        
        Private percentFieldSpecified As Boolean
        
        Public Property RateDiscountType() As RateDiscountType
            Get
                Return Me.rateDiscountTypeField
            End Get
            Set
                Me.rateDiscountTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML; the serializer finds it by its name,
        ''' RateDiscountType plus Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateDiscountTypeSpecified() As Boolean
            Get
                Return Me.rateDiscountTypeFieldSpecified
            End Get
            Set
                Me.rateDiscountTypeFieldSpecified = value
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
        
        Public Property Percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, Percent set to 5 with PercentSpecified False yields no Percent element,
        ''' while Percent 0 with the flag True yields an explicit zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Rebate has the same shape as RateDiscount but is a separate XML type, so values must be
    ''' copied member by member between them, not cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class Rebate
        
        Private rebateTypeField As RebateType
        
        Private rebateTypeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        ''' <summary>
        ''' As in RateDiscount, percentField is sent only when percentFieldSpecified is True, while
        ''' the Money amount is sent whenever it is not Nothing.
        ''' </summary>
        Private percentField As Decimal
        
        Private percentFieldSpecified As Boolean
        
        Public Property RebateType() As RebateType
            Get
                Return Me.rebateTypeField
            End Get
            Set
                Me.rebateTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this on reading a RebateType element; when it is False, RebateType
        ''' holds only the enum's zero value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RebateTypeSpecified() As Boolean
            Get
                Return Me.rebateTypeFieldSpecified
            End Get
            Set
                Me.rebateTypeFieldSpecified = value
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
        
        Public Property Percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with Percent on this class only; it has no effect on the Percent of any other
        ''' type.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A surcharge has two enum members, SurchargeType and Level, each with its own flag, plus a
    ''' string and a Money amount that need none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class Surcharge
        
        Private surchargeTypeField As SurchargeType
        
        Private surchargeTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Level is left out of the XML unless levelFieldSpecified is True, even when SurchargeType
        ''' is present.
        ''' </summary>
        Private levelField As SurchargeLevelType
        
        Private levelFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        Public Property SurchargeType() As SurchargeType
            Get
                Return Me.surchargeTypeField
            End Get
            Set
                Me.surchargeTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set with SurchargeType; when this is False, reading SurchargeType after deserialization
        ''' yields the zero value, not data from the message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SurchargeTypeSpecified() As Boolean
            Get
                Return Me.surchargeTypeFieldSpecified
            End Get
            Set
                Me.surchargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property Level() As SurchargeLevelType
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of SurchargeTypeSpecified, so a surcharge may carry a level without a type
        ''' or a type without a level.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LevelSpecified() As Boolean
            Get
                Return Me.levelFieldSpecified
            End Get
            Set
                Me.levelFieldSpecified = value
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
    ''' A single tax entry: an enum type with its flag, a description and a Money amount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class Tax
        
        Private taxTypeField As TaxType
        
        ''' <summary>
        ''' Without this flag set to True, TaxType is not written, and a tax read from XML without
        ''' that element reports False here.
        ''' </summary>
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
        ''' XmlIgnore keeps the flag out of the XML; the TaxType prefix of its name ties it to
        ''' TaxType.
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
    ''' Groups tax details under one harmonized code string; the code is not parsed or checked, and
    ''' the Taxes array may hold any number of EdtTaxDetail items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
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
        ''' Each EdtTaxDetail becomes its own Taxes element with no wrapper, so three details
        ''' produce three sibling Taxes elements after HarmonizedCode.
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
    
End Namespace
