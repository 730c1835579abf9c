Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipService_v12
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class PendingShipmentAccessorDetail
        Inherits Object
        
        ''' <summary>
        ''' Reference-typed members here (the Strings) have no Specified flag. Nothing leaves the
        ''' element out, while an empty String writes an empty element. Role is a value type, so it
        ''' relies on RoleSpecified instead.
        ''' </summary>
        Private roleField As AccessorRoleType
        
        Private roleFieldSpecified As Boolean
        
        Private userIdField As String
        
        Private passwordField As String
        
        Private emailLabelUrlField As String
        
        Public Property Role() As AccessorRoleType
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer reads it to decide whether Role
        ''' is written at all. While it is False, no Role element is sent, even after Role has been
        ''' set. An unset enum holds its first member, so the flag is the only way to tell "not
        ''' given" from a real first-member choice. On reading, the serializer sets it True only
        ''' when the element was present, so check it before trusting Role.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set
                Me.roleFieldSpecified = value
            End Set
        End Property
        
        Public Property UserId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property EmailLabelUrl() As String
            Get
                Return Me.emailLabelUrlField
            End Get
            Set
                Me.emailLabelUrlField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CompletedTagDetail
        Inherits Object
        
        Private confirmationNumberField As String
        
        Private accessTimeField As String
        
        Private cutoffTimeField As Date
        
        Private cutoffTimeFieldSpecified As Boolean
        
        Private locationField As String
        
        Private deliveryCommitmentField As Date
        
        Private deliveryCommitmentFieldSpecified As Boolean
        
        Private dispatchDateField As Date
        
        Private dispatchDateFieldSpecified As Boolean
        
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is an xs:duration kept as raw text and never parsed here. For example, "PT1H30M"
        ''' means 90 minutes. Read it with XmlConvert.ToTimeSpan rather than TimeSpan.Parse, which
        ''' does not accept that form. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="duration")>  _
        Public Property AccessTime() As String
            Get
                Return Me.accessTimeField
            End Get
            Set
                Me.accessTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "time" writes only the time of day. The date part of this Date never reaches
        ''' the XML. After reading, the date part does not come from the message, so compare only
        ''' TimeOfDay against other timestamps. The value goes out only while CutoffTimeSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property CutoffTime() As Date
            Get
                Return Me.cutoffTimeField
            End Get
            Set
                Me.cutoffTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This must be True for CutoffTime to be written. On reading, it is True only if the reply
        ''' had the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CutoffTimeSpecified() As Boolean
            Get
                Return Me.cutoffTimeFieldSpecified
            End Get
            Set
                Me.cutoffTimeFieldSpecified = value
            End Set
        End Property
        
        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no DataType, so this goes out as a full date and time, unlike DispatchDate. The
        ''' default Date value is still sent if DeliveryCommitmentSpecified is True.
        ''' </summary>
        Public Property DeliveryCommitment() As Date
            Get
                Return Me.deliveryCommitmentField
            End Get
            Set
                Me.deliveryCommitmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' While this is False, DeliveryCommitment is skipped on write, so a default Date is never
        ''' sent by accident.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryCommitmentSpecified() As Boolean
            Get
                Return Me.deliveryCommitmentFieldSpecified
            End Get
            Set
                Me.deliveryCommitmentFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day, so any time of day set here is dropped on
        ''' the way out. Compare with DeliveryCommitment, which has no DataType and carries the time
        ''' as well. DispatchDateSpecified must be True for the element to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property DispatchDate() As Date
            Get
                Return Me.dispatchDateField
            End Get
            Set
                Me.dispatchDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DispatchDateSpecified() As Boolean
            Get
                Return Me.dispatchDateFieldSpecified
            End Get
            Set
                Me.dispatchDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CompletedSmartPostDetail
        Inherits Object
        
        Private pickUpCarrierField As CarrierCodeType
        
        Private pickUpCarrierFieldSpecified As Boolean
        
        Private machinableField As Boolean
        
        Private machinableFieldSpecified As Boolean
        
        Public Property PickUpCarrier() As CarrierCodeType
            Get
                Return Me.pickUpCarrierField
            End Get
            Set
                Me.pickUpCarrierField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PickUpCarrier is sent only while this is True. A default CarrierCodeType alone says
        ''' nothing about whether the reply named a carrier.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PickUpCarrierSpecified() As Boolean
            Get
                Return Me.pickUpCarrierFieldSpecified
            End Get
            Set
                Me.pickUpCarrierFieldSpecified = value
            End Set
        End Property
        
        Public Property Machinable() As Boolean
            Get
                Return Me.machinableField
            End Get
            Set
                Me.machinableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Together with Machinable this gives three states. With the flag False, no element is
        ''' sent. With the flag True, Machinable is written as true or false. A reply without the
        ''' element leaves Machinable False and this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MachinableSpecified() As Boolean
            Get
                Return Me.machinableFieldSpecified
            End Get
            Set
                Me.machinableFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CompletedHazardousShipmentDetail
        Inherits Object
        
        ''' <summary>
        ''' All three members are reference types without Specified flags. Each one is written only
        ''' when it is not Nothing, so an empty instance of this class writes an element with no
        ''' children.
        ''' </summary>
        Private hazardousSummaryDetailField As CompletedHazardousSummaryDetail
        
        Private dryIceDetailField As ShipmentDryIceDetail
        
        Private adrLicenseField As AdrLicenseDetail
        
        Public Property HazardousSummaryDetail() As CompletedHazardousSummaryDetail
            Get
                Return Me.hazardousSummaryDetailField
            End Get
            Set
                Me.hazardousSummaryDetailField = value
            End Set
        End Property
        
        Public Property DryIceDetail() As ShipmentDryIceDetail
            Get
                Return Me.dryIceDetailField
            End Get
            Set
                Me.dryIceDetailField = value
            End Set
        End Property
        
        Public Property AdrLicense() As AdrLicenseDetail
            Get
                Return Me.adrLicenseField
            End Get
            Set
                Me.adrLicenseField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CompletedHazardousSummaryDetail
        Inherits Object
        
        Private smallQuantityExceptionPackageCountField As String
        
        ''' <summary>
        ''' This is a count held as text, for example "3" for three packages. This class never
        ''' checks the value, so parse it before doing arithmetic. Nothing means the element was
        ''' absent, which is not the same as "0".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SmallQuantityExceptionPackageCount() As String
            Get
                Return Me.smallQuantityExceptionPackageCountField
            End Get
            Set
                Me.smallQuantityExceptionPackageCountField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class AdrLicenseDetail
        Inherits Object
        
        Private licenseOrPermitDetailField As LicenseOrPermitDetail
        
        Public Property LicenseOrPermitDetail() As LicenseOrPermitDetail
            Get
                Return Me.licenseOrPermitDetailField
            End Get
            Set
                Me.licenseOrPermitDetailField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class LicenseOrPermitDetail
        Inherits Object
        
        Private numberField As String
        
        Private effectiveDateField As Date
        
        Private effectiveDateFieldSpecified As Boolean
        
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is date only, so any time of day is dropped on write. Neither setter compares
        ''' EffectiveDate with ExpirationDate, so an expiration earlier than the effective date is
        ''' accepted as is.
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
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExpirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' While this is False, ExpirationDate is not written, whatever value it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExpirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipmentRating
        Inherits Object
        
        ''' <summary>
        ''' ActualRateType is meaningful only when ActualRateTypeSpecified is True. Otherwise it
        ''' holds the enum's first member by default.
        ''' </summary>
        Private actualRateTypeField As ReturnedRateType
        
        Private actualRateTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Money is a reference type with no Specified flag. Nothing omits the element, and any
        ''' non-Nothing value is always written.
        ''' </summary>
        Private effectiveNetDiscountField As Money
        
        Private shipmentRateDetailsField() As ShipmentRateDetail
        
        Public Property ActualRateType() As ReturnedRateType
            Get
                Return Me.actualRateTypeField
            End Get
            Set
                Me.actualRateTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActualRateTypeSpecified() As Boolean
            Get
                Return Me.actualRateTypeFieldSpecified
            End Get
            Set
                Me.actualRateTypeFieldSpecified = value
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
        
        ''' <summary>
        ''' Each item is written as its own ShipmentRateDetails element, directly inside this type,
        ''' with no wrapping list element. Nothing or an empty array writes no elements. When the
        ''' message has none, the property stays Nothing rather than becoming an empty array, so
        ''' callers must check for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentRateDetails")>  _
        Public Property ShipmentRateDetails() As ShipmentRateDetail()
            Get
                Return Me.shipmentRateDetailsField
            End Get
            Set
                Me.shipmentRateDetailsField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipmentRateDetail
        Inherits Object
        
        ''' <summary>
        ''' The totals below are separate values as received or set. Nothing in this class keeps
        ''' them in step with each other or with the Surcharges, Taxes, Rebates or FreightDiscounts
        ''' arrays. Changing one item does not change any total. Elements are written in the order
        ''' the fields and properties are declared, so reordering members changes the message
        ''' layout.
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
        
        Private shipmentLegRateDetailsField() As ShipmentLegRateDetail
        
        Private freightRateDetailField As FreightRateDetail
        
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private dutiesAndTaxesField() As EdtCommodityTax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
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
        ''' This is the same pattern as RoleSpecified. RateType is written only while this is True,
        ''' and is set True on reading when present.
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
        ''' PricingCode is an enum, so this flag is the only sign that a code was actually given.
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
        ''' This gates RatedWeightMethod in the same way. A default enum value with the flag False
        ''' means the element was absent.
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
        ''' MinimumChargeType is written only while this is True.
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
        
        Public Property CurrencyExchangeRate() As CurrencyExchangeRate
            Get
                Return Me.currencyExchangeRateField
            End Get
            Set
                Me.currencyExchangeRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a flat list of SpecialRatingApplied elements. It is Nothing when none were
        ''' applied, not an empty array.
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
        ''' xs:nonNegativeInteger is held as a String, so nothing here checks that it is digits or
        ''' that it is at least zero. Callers must parse it, for example Integer.Parse("12") gives
        ''' 12. Nothing omits the element, and no Specified flag is needed.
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
        ''' DimDivisorType is an enum gated by this flag. DimDivisor is a String and needs no flag.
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
        
        ''' <summary>
        ''' This is a Decimal, so "not given" shows up only through FuelSurchargePercentSpecified
        ''' being False, never as Nothing.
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
        ''' There is one element per leg, written flat with no wrapper. This is Nothing when the
        ''' reply lists no legs. The leg order is the element order in the message.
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
        
        ''' <summary>
        ''' These are flat Surcharges elements. TotalSurcharges is not recomputed when this array
        ''' changes.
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
        ''' Each entry is its own DutiesAndTaxes element. It is separate from Taxes, and neither
        ''' array is summed into TotalDutiesAndTaxes by this class.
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
        ''' This and TotalVariableHandlingCharges are separate objects. Setting one never fills in
        ''' the other.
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
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CurrencyExchangeRate
        Inherits Object
        
        ''' <summary>
        ''' FromCurrency and IntoCurrency are plain Strings and are not checked against any code
        ''' list. Rate is the only member that needs a Specified flag.
        ''' </summary>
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
        
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rate is a Decimal and cannot be Nothing. A missing rate therefore reads as 0 with this
        ''' flag False, while a real 0 comes with the flag True. Check the flag before dividing by
        ''' Rate or multiplying by it.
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
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipmentLegRateDetail
        Inherits Object
        
        ''' <summary>
        ''' This repeats the members of ShipmentRateDetail and adds the Leg* origin and destination
        ''' fields. It has no ShipmentLegRateDetails of its own, so legs cannot nest. Keep the
        ''' shared members in the same order as ShipmentRateDetail if the two are meant to produce
        ''' matching layouts.
        ''' </summary>
        Private legDescriptionField As String
        
        Private legOriginField As Address
        
        Private legOriginLocationIdField As String
        
        Private legDestinationField As Address
        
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
        
        Private currencyExchangeRateField As CurrencyExchangeRate
        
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
        
        ''' <summary>
        ''' Address is a reference type. Nothing omits LegOrigin, and LegOriginLocationId is carried
        ''' separately and not derived from it.
        ''' </summary>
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
        ''' This is the same rule as ShipmentRateDetail.RateTypeSpecified, applied per leg.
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
        ''' This gates DimDivisorType for this leg only. The shipment-level flag has no effect here.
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
        ''' Per-leg fuel percent. It is written only while this is True, so a real 0 needs the flag
        ''' set.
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
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class FreightRateDetail
        Inherits Object
        
        ''' <summary>
        ''' QuoteType and BaseChargeCalculation are enums, so they are read only through their
        ''' Specified flags. The two arrays use Nothing to mean absent.
        ''' </summary>
        Private quoteNumberField As String
        
        Private quoteTypeField As FreightRateQuoteType
        
        Private quoteTypeFieldSpecified As Boolean
        
        Private baseChargeCalculationField As FreightBaseChargeCalculationType
        
        Private baseChargeCalculationFieldSpecified As Boolean
        
        Private baseChargesField() As FreightBaseCharge
        
        Private notationsField() As FreightRateNotation
        
        ''' <summary>
        ''' Nothing omits the quote number; an empty String still writes an element.
        ''' </summary>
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
        ''' Each charge is a separate BaseCharges element with no wrapper. The array stays Nothing
        ''' when none are present.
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
        ''' Notations follow the same flat layout as BaseCharges. Nothing means the message had
        ''' none.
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
    
End Namespace
