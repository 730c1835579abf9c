Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipOne_v14

    ''' <summary>
    ''' Holds the routing and delivery-commitment values for one shipment. XmlSerializer writes
    ''' these elements in the order the properties are declared, so reordering properties changes
    ''' the element order in the XML. Child elements are qualified with the XmlType namespace, and
    ''' elements in any other namespace are skipped on read, leaving their properties at default
    ''' values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShipmentOperationalDetail

        ''' <summary>
        ''' Reference-typed members such as these strings need no Specified flag. A value of Nothing
        ''' leaves the element out, and a missing element reads back as Nothing.
        ''' </summary>
        Private ursaPrefixCodeField As String

        Private ursaSuffixCodeField As String

        Private originLocationIdField As String

        Private originLocationNumberField As Integer

        Private originLocationNumberFieldSpecified As Boolean

        Private originServiceAreaField As String

        Private destinationLocationIdField As String

        Private destinationLocationNumberField As Integer

        Private destinationLocationNumberFieldSpecified As Boolean

        Private destinationServiceAreaField As String

        Private destinationLocationStateOrProvinceCodeField As String

        Private deliveryDateField As Date

        Private deliveryDateFieldSpecified As Boolean

        Private deliveryDayField As DayOfWeekType

        Private deliveryDayFieldSpecified As Boolean

        Private publishedDeliveryTimeField As Date

        Private publishedDeliveryTimeFieldSpecified As Boolean

        Private commitDateField As Date

        Private commitDateFieldSpecified As Boolean

        Private commitDayField As DayOfWeekType

        Private commitDayFieldSpecified As Boolean

        Private transitTimeField As TransitTimeType

        Private transitTimeFieldSpecified As Boolean

        Private maximumTransitTimeField As TransitTimeType

        Private maximumTransitTimeFieldSpecified As Boolean

        Private customTransitTimeField As TransitTimeType

        Private customTransitTimeFieldSpecified As Boolean

        Private ineligibleForMoneyBackGuaranteeField As Boolean

        Private ineligibleForMoneyBackGuaranteeFieldSpecified As Boolean

        Private deliveryEligibilitiesField() As GroundDeliveryEligibilityType

        Private astraPlannedServiceLevelField As String

        Private astraDescriptionField As String

        Private postalCodeField As String

        Private stateOrProvinceCodeField As String

        Private countryCodeField As String

        Private airportIdField As String

        Private serviceCodeField As String

        Private packagingCodeField As String

        Private scacField As String

        Public Property UrsaPrefixCode() As String
            Get
                Return Me.ursaPrefixCodeField
            End Get
            Set
                Me.ursaPrefixCodeField = value
            End Set
        End Property

        Public Property UrsaSuffixCode() As String
            Get
                Return Me.ursaSuffixCodeField
            End Get
            Set
                Me.ursaSuffixCodeField = value
            End Set
        End Property

        Public Property OriginLocationId() As String
            Get
                Return Me.originLocationIdField
            End Get
            Set
                Me.originLocationIdField = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer cannot be Nothing, so whether it is present is carried in
        ''' OriginLocationNumberSpecified. When that flag is False the number is neither written nor
        ''' meaningful, even though it reads 0.
        ''' </summary>
        Public Property OriginLocationNumber() As Integer
            Get
                Return Me.originLocationNumberField
            End Get
            Set
                Me.originLocationNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML, and XmlSerializer pairs it with
        ''' OriginLocationNumber by name. The number is written only when this flag is True, and the
        ''' flag is set to True when the element is read. Setting OriginLocationNumber does not set
        ''' this flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OriginLocationNumberSpecified() As Boolean
            Get
                Return Me.originLocationNumberFieldSpecified
            End Get
            Set
                Me.originLocationNumberFieldSpecified = value
            End Set
        End Property

        Public Property OriginServiceArea() As String
            Get
                Return Me.originServiceAreaField
            End Get
            Set
                Me.originServiceAreaField = value
            End Set
        End Property

        Public Property DestinationLocationId() As String
            Get
                Return Me.destinationLocationIdField
            End Get
            Set
                Me.destinationLocationIdField = value
            End Set
        End Property

        Public Property DestinationLocationNumber() As Integer
            Get
                Return Me.destinationLocationNumberField
            End Get
            Set
                Me.destinationLocationNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DestinationLocationNumberSpecified() As Boolean
            Get
                Return Me.destinationLocationNumberFieldSpecified
            End Get
            Set
                Me.destinationLocationNumberFieldSpecified = value
            End Set
        End Property

        Public Property DestinationServiceArea() As String
            Get
                Return Me.destinationServiceAreaField
            End Get
            Set
                Me.destinationServiceAreaField = value
            End Set
        End Property

        Public Property DestinationLocationStateOrProvinceCode() As String
            Get
                Return Me.destinationLocationStateOrProvinceCodeField
            End Get
            Set
                Me.destinationLocationStateOrProvinceCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "date" writes only the calendar day as xs:date, so any time of day in the value
        ''' is dropped. For example, 2:30 PM on a given day goes out as just that day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property DeliveryDate() As Date
            Get
                Return Me.deliveryDateField
            End Get
            Set
                Me.deliveryDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDateSpecified() As Boolean
            Get
                Return Me.deliveryDateFieldSpecified
            End Get
            Set
                Me.deliveryDateFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' While DeliveryDaySpecified is False, this holds the enum's default member, which cannot
        ''' be told apart from a real day. Check the flag before reading the value.
        ''' </summary>
        Public Property DeliveryDay() As DayOfWeekType
            Get
                Return Me.deliveryDayField
            End Get
            Set
                Me.deliveryDayField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDaySpecified() As Boolean
            Get
                Return Me.deliveryDayFieldSpecified
            End Get
            Set
                Me.deliveryDayFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "time" writes only the time of day as xs:time, so the date part of this Date
        ''' carries nothing. Read only the hours, minutes and seconds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property PublishedDeliveryTime() As Date
            Get
                Return Me.publishedDeliveryTimeField
            End Get
            Set
                Me.publishedDeliveryTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PublishedDeliveryTimeSpecified() As Boolean
            Get
                Return Me.publishedDeliveryTimeFieldSpecified
            End Get
            Set
                Me.publishedDeliveryTimeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class keeps CommitDay in step with CommitDate. Each is set and flagged
        ''' on its own, so the two can disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property CommitDate() As Date
            Get
                Return Me.commitDateField
            End Get
            Set
                Me.commitDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommitDateSpecified() As Boolean
            Get
                Return Me.commitDateFieldSpecified
            End Get
            Set
                Me.commitDateFieldSpecified = value
            End Set
        End Property

        Public Property CommitDay() As DayOfWeekType
            Get
                Return Me.commitDayField
            End Get
            Set
                Me.commitDayField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommitDaySpecified() As Boolean
            Get
                Return Me.commitDayFieldSpecified
            End Get
            Set
                Me.commitDayFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' TransitTime, MaximumTransitTime and CustomTransitTime are separate values, each with its
        ''' own Specified flag. Any one of them may be present without the others.
        ''' </summary>
        Public Property TransitTime() As TransitTimeType
            Get
                Return Me.transitTimeField
            End Get
            Set
                Me.transitTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransitTimeSpecified() As Boolean
            Get
                Return Me.transitTimeFieldSpecified
            End Get
            Set
                Me.transitTimeFieldSpecified = value
            End Set
        End Property

        Public Property MaximumTransitTime() As TransitTimeType
            Get
                Return Me.maximumTransitTimeField
            End Get
            Set
                Me.maximumTransitTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MaximumTransitTimeSpecified() As Boolean
            Get
                Return Me.maximumTransitTimeFieldSpecified
            End Get
            Set
                Me.maximumTransitTimeFieldSpecified = value
            End Set
        End Property

        Public Property CustomTransitTime() As TransitTimeType
            Get
                Return Me.customTransitTimeField
            End Get
            Set
                Me.customTransitTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomTransitTimeSpecified() As Boolean
            Get
                Return Me.customTransitTimeFieldSpecified
            End Get
            Set
                Me.customTransitTimeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A False value here is ambiguous on its own. Only
        ''' IneligibleForMoneyBackGuaranteeSpecified distinguishes a reported False from an absent
        ''' element.
        ''' </summary>
        Public Property IneligibleForMoneyBackGuarantee() As Boolean
            Get
                Return Me.ineligibleForMoneyBackGuaranteeField
            End Get
            Set
                Me.ineligibleForMoneyBackGuaranteeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IneligibleForMoneyBackGuaranteeSpecified() As Boolean
            Get
                Return Me.ineligibleForMoneyBackGuaranteeFieldSpecified
            End Get
            Set
                Me.ineligibleForMoneyBackGuaranteeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Each array item is written as its own DeliveryEligibilities element directly inside this
        ''' element, with no wrapping list element. An array left as Nothing writes no elements, so
        ''' treat Nothing on a response as no eligibilities.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DeliveryEligibilities")>  _
        Public Property DeliveryEligibilities() As GroundDeliveryEligibilityType()
            Get
                Return Me.deliveryEligibilitiesField
            End Get
            Set
                Me.deliveryEligibilitiesField = value
            End Set
        End Property

        Public Property AstraPlannedServiceLevel() As String
            Get
                Return Me.astraPlannedServiceLevelField
            End Get
            Set
                Me.astraPlannedServiceLevelField = value
            End Set
        End Property

        Public Property AstraDescription() As String
            Get
                Return Me.astraDescriptionField
            End Get
            Set
                Me.astraDescriptionField = value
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

        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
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

        Public Property AirportId() As String
            Get
                Return Me.airportIdField
            End Get
            Set
                Me.airportIdField = value
            End Set
        End Property

        Public Property ServiceCode() As String
            Get
                Return Me.serviceCodeField
            End Get
            Set
                Me.serviceCodeField = value
            End Set
        End Property

        Public Property PackagingCode() As String
            Get
                Return Me.packagingCodeField
            End Get
            Set
                Me.packagingCodeField = value
            End Set
        End Property

        Public Property Scac() As String
            Get
                Return Me.scacField
            End Get
            Set
                Me.scacField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds access details for a pending shipment. Role is an enum and is sent only when
    ''' RoleSpecified is True. UserId, Password and EmailLabelUrl are sent whenever they are not
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class PendingShipmentAccessorDetail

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

    ''' <summary>
    ''' Holds a tag pickup confirmation. Its three Date members map to different XML types:
    ''' CutoffTime is time only, DispatchDate is date only, and DeliveryCommitment is a full date
    ''' and time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedTagDetail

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
        ''' XmlSerializer carries xs:duration as text, so this String must hold the xs:duration
        ''' form. For example, "PT2H30M" means two hours and thirty minutes.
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

        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property CutoffTime() As Date
            Get
                Return Me.cutoffTimeField
            End Get
            Set
                Me.cutoffTimeField = value
            End Set
        End Property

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
        ''' No DataType is given, so this is written as a full xs:dateTime that includes the time of
        ''' day, unlike DispatchDate.
        ''' </summary>
        Public Property DeliveryCommitment() As Date
            Get
                Return Me.deliveryCommitmentField
            End Get
            Set
                Me.deliveryCommitmentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryCommitmentSpecified() As Boolean
            Get
                Return Me.deliveryCommitmentFieldSpecified
            End Get
            Set
                Me.deliveryCommitmentFieldSpecified = value
            End Set
        End Property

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedSmartPostDetail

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

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PickUpCarrierSpecified() As Boolean
            Get
                Return Me.pickUpCarrierFieldSpecified
            End Get
            Set
                Me.pickUpCarrierFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' An absent element and a reported False both read as False here. Only MachinableSpecified
        ''' tells them apart.
        ''' </summary>
        Public Property Machinable() As Boolean
            Get
                Return Me.machinableField
            End Get
            Set
                Me.machinableField = value
            End Set
        End Property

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

    ''' <summary>
    ''' Groups the optional hazardous-goods results. Each member is a class reference that stays
    ''' Nothing when its section is absent from the XML, so test each one before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedHazardousShipmentDetail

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedHazardousSummaryDetail

        Private smallQuantityExceptionPackageCountField As String

        ''' <summary>
        ''' XML Schema leaves nonNegativeInteger unbounded, so XmlSerializer carries it as a String.
        ''' Expect digit text such as "3", and parse it before doing arithmetic.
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class AdrLicenseDetail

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

    ''' <summary>
    ''' EffectiveDate and ExpirationDate are date only and are present only when their Specified
    ''' flags are True. Compare them only when both flags are set, because an unset Date reads as
    ''' its default value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class LicenseOrPermitDetail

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

    ''' <summary>
    ''' Holds the rating summary for a shipment. ActualRateType is written only when
    ''' ActualRateTypeSpecified is True, and it sets that flag when read. EffectiveNetDiscount is a
    ''' Money reference that is Nothing when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShipmentRating

        Private actualRateTypeField As ReturnedRateType

        Private actualRateTypeFieldSpecified As Boolean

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
        ''' Each ShipmentRateDetail is written as a repeated ShipmentRateDetails element directly
        ''' inside this element, with no wrapper. Nothing means no details were returned.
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

End Namespace
