Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateOne_v15
	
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
End Namespace
