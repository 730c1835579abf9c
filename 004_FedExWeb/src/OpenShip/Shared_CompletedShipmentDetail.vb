' Defines the object model for the completed-shipment part of a shipping web service reply, so
' that XmlSerializer can turn that XML into objects and back. CompletedShipmentDetail sits at the
' top and reaches the other classes here through its properties: operational data, accessor
' entries, tag, SmartPost and hazardous details, and rating. The hazardous branch nests further,
' down through AdrLicenseDetail to LicenseOrPermitDetail. No member runs logic, since each
' property reads or writes one private field, and the objects share no state. Members that cannot
' be Nothing, such as the Boolean, Integer and Date ones, travel with a Specified flag that must
' be set for the value to be written and should be checked before the value is trusted after
' reading.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports CommonShip


Namespace OpenShip
    ''' <summary>
    ''' Top of the completed-shipment tree. XmlType places its elements in the service's XML
    ''' namespace, Serializable also allows runtime serialization, DebuggerStepThrough makes the
    ''' debugger step over the trivial accessors, and DesignerCategory keeps the class in code view.
    ''' XmlSerializer writes child elements following property declaration order, so moving
    ''' properties changes the element order in the XML produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedShipmentDetail

        ''' <summary>
        ''' A Boolean cannot be Nothing, so a fresh instance already holds False; only the flag
        ''' below tells a real False from an absent element.
        ''' </summary>
        Private usDomesticField As Boolean

        ''' <summary>
        ''' XmlSerializer reads this through the UsDomesticSpecified naming convention. When it is
        ''' False the UsDomestic element is omitted on write, and on read it becomes True only if
        ''' the element was present.
        ''' </summary>
        Private usDomesticFieldSpecified As Boolean

        Private carrierCodeField As CarrierCodeType

        Private carrierCodeFieldSpecified As Boolean

        Private masterTrackingIdField As TrackingId

        Private serviceTypeDescriptionField As String

        Private packagingDescriptionField As String

        Private operationalDetailField As ShipmentOperationalDetail

        ''' <summary>
        ''' Array fields start as Nothing, and nothing in this class allocates them, so readers must
        ''' allow for Nothing as well as for arrays.
        ''' </summary>
        Private accessDetailField() As PendingShipmentAccessorDetail

        Private tagDetailField As CompletedTagDetail

        Private smartPostDetailField As CompletedSmartPostDetail

        Private hazardousShipmentDetailField As CompletedHazardousShipmentDetail

        Private shipmentRatingField As ShipmentRating

        Private consolidationDetailField As CompletedShipmentConsolidationDetail

        Private completedHoldAtLocationDetailField As CompletedHoldAtLocationDetail

        Private exportComplianceStatementField As String

        Private completedEtdDetailField As CompletedEtdDetail

        Private shipmentDocumentsField() As ShippingDocument

        Private associatedShipmentsField() As AssociatedShipmentDetail

        Private completedCodDetailField As CompletedCodDetail

        Private completedPackageDetailsField() As CompletedPackageDetail

        ''' <summary>
        ''' Setting this alone writes nothing. For example, assigning True while UsDomesticSpecified
        ''' stays False produces no UsDomestic element; set both to True to emit it.
        ''' </summary>
        Public Property UsDomestic() As Boolean
            Get
                Return Me.usDomesticField
            End Get
            Set(ByVal value As Boolean)
                Me.usDomesticField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML while the serializer still finds it by
        ''' name, so renaming either this or UsDomestic without the other silently breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property UsDomesticSpecified() As Boolean
            Get
                Return Me.usDomesticFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.usDomesticFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' When CarrierCodeSpecified is False this still returns the enum's default value rather
        ''' than any marker of absence, so read the flag first.
        ''' </summary>
        Public Property CarrierCode() As CarrierCodeType
            Get
                Return Me.carrierCodeField
            End Get
            Set(ByVal value As CarrierCodeType)
                Me.carrierCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Must stay public with XmlIgnore for XmlSerializer to use it as CarrierCode's presence
        ''' flag; set it whenever CarrierCode is assigned for output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CarrierCodeSpecified() As Boolean
            Get
                Return Me.carrierCodeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.carrierCodeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Reference-typed members like this need no flag. Nothing leaves the element out on write,
        ''' and a missing element leaves the property Nothing on read.
        ''' </summary>
        Public Property MasterTrackingId() As TrackingId
            Get
                Return Me.masterTrackingIdField
            End Get
            Set(ByVal value As TrackingId)
                Me.masterTrackingIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Strings follow the same rule as other references: only Nothing suppresses the element,
        ''' and the text passes through without any checking here.
        ''' </summary>
        Public Property ServiceTypeDescription() As String
            Get
                Return Me.serviceTypeDescriptionField
            End Get
            Set(ByVal value As String)
                Me.serviceTypeDescriptionField = value
            End Set
        End Property

        Public Property PackagingDescription() As String
            Get
                Return Me.packagingDescriptionField
            End Get
            Set(ByVal value As String)
                Me.packagingDescriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a nested element whose children come from ShipmentOperationalDetail below;
        ''' leaving it Nothing drops that whole block.
        ''' </summary>
        Public Property OperationalDetail() As ShipmentOperationalDetail
            Get
                Return Me.operationalDetailField
            End Get
            Set(ByVal value As ShipmentOperationalDetail)
                Me.operationalDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem makes the serializer write one wrapper element named after this property,
        ''' with each array entry as an AccessorDetails child inside it. With IsNullable False, a
        ''' Nothing entry is skipped rather than written as a nil element, so an array of three with
        ''' the middle entry Nothing produces two children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AccessorDetails", IsNullable:=False)>
        Public Property AccessDetail() As PendingShipmentAccessorDetail()
            Get
                ' Returns the stored array itself, not a copy, so changes a caller makes to its
                ' entries show up in this object and in anything serialized from it afterwards.
                Return Me.accessDetailField
            End Get
            Set(ByVal value As PendingShipmentAccessorDetail())
                Me.accessDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' The detail objects from here on are each optional in the same way: Nothing omits the
        ''' element, and no property checks which combination is filled in.
        ''' </summary>
        Public Property TagDetail() As CompletedTagDetail
            Get
                Return Me.tagDetailField
            End Get
            Set(ByVal value As CompletedTagDetail)
                Me.tagDetailField = value
            End Set
        End Property

        Public Property SmartPostDetail() As CompletedSmartPostDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set(ByVal value As CompletedSmartPostDetail)
                Me.smartPostDetailField = value
            End Set
        End Property

        Public Property HazardousShipmentDetail() As CompletedHazardousShipmentDetail
            Get
                Return Me.hazardousShipmentDetailField
            End Get
            Set(ByVal value As CompletedHazardousShipmentDetail)
                Me.hazardousShipmentDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Carries the rating data of the ShipmentRating class further down; left Nothing, no
        ''' rating element is written.
        ''' </summary>
        Public Property ShipmentRating() As ShipmentRating
            Get
                Return Me.shipmentRatingField
            End Get
            Set(ByVal value As ShipmentRating)
                Me.shipmentRatingField = value
            End Set
        End Property

        Public Property ConsolidationDetail() As CompletedShipmentConsolidationDetail
            Get
                Return Me.consolidationDetailField
            End Get
            Set(ByVal value As CompletedShipmentConsolidationDetail)
                Me.consolidationDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Its element name is the property name, since no attribute renames it; changing the
        ''' property name changes the XML element name too.
        ''' </summary>
        Public Property CompletedHoldAtLocationDetail() As CompletedHoldAtLocationDetail
            Get
                Return Me.completedHoldAtLocationDetailField
            End Get
            Set(ByVal value As CompletedHoldAtLocationDetail)
                Me.completedHoldAtLocationDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain text, passed through unchanged in both directions.
        ''' </summary>
        Public Property ExportComplianceStatement() As String
            Get
                Return Me.exportComplianceStatementField
            End Get
            Set(ByVal value As String)
                Me.exportComplianceStatementField = value
            End Set
        End Property

        Public Property CompletedEtdDetail() As CompletedEtdDetail
            Get
                Return Me.completedEtdDetailField
            End Get
            Set(ByVal value As CompletedEtdDetail)
                Me.completedEtdDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array means there is no wrapper. Each entry is written as its own
        ''' ShipmentDocuments element directly inside this object, in array order, so two documents
        ''' give two sibling ShipmentDocuments elements. Unlike AccessDetail, the element name here
        ''' is the entry name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentDocuments")> _
        Public Property ShipmentDocuments() As ShippingDocument()
            Get
                Return Me.shipmentDocumentsField
            End Get
            Set(ByVal value As ShippingDocument())
                Me.shipmentDocumentsField = value
            End Set
        End Property

        ''' <summary>
        ''' Same flat layout as ShipmentDocuments; a Nothing or empty array writes no
        ''' AssociatedShipments elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedShipments")> _
        Public Property AssociatedShipments() As AssociatedShipmentDetail()
            Get
                Return Me.associatedShipmentsField
            End Get
            Set(ByVal value As AssociatedShipmentDetail())
                Me.associatedShipmentsField = value
            End Set
        End Property

        Public Property CompletedCodDetail() As CompletedCodDetail
            Get
                Return Me.completedCodDetailField
            End Get
            Set(ByVal value As CompletedCodDetail)
                Me.completedCodDetailField = value
            End Set
        End Property


        ''' <summary>
        ''' Flat repeated elements, as with ShipmentDocuments. Code reading a reply must handle
        ''' Nothing here when no package elements came back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CompletedPackageDetails")>
        Public Property CompletedPackageDetails() As CompletedPackageDetail()
            Get
                Return Me.completedPackageDetailsField
            End Get
            Set(ByVal value As CompletedPackageDetail())
                Me.completedPackageDetailsField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Routing and timing data for the shipment, reached through
    ''' CompletedShipmentDetail.OperationalDetail. Most of its members come in value and flag pairs,
    ''' and each pair is independent: setting DeliveryDate says nothing about DeliveryDay,
    ''' CommitDate or the transit times, which need their own values and flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentOperationalDetail

        ''' <summary>
        ''' The Ursa code strings are stored as received; this class neither builds nor validates
        ''' them.
        ''' </summary>
        Private ursaPrefixCodeField As String

        Private ursaSuffixCodeField As String

        ''' <summary>
        ''' The origin is described both by this string and by the numeric OriginLocationNumber
        ''' below, and nothing keeps the two consistent.
        ''' </summary>
        Private originLocationIdField As String

        ''' <summary>
        ''' Integer defaults to 0. For example, with OriginLocationNumberSpecified False a value of
        ''' 0 writes no element, while setting the flag True writes the element with text 0, so 0
        ''' alone never marks absence.
        ''' </summary>
        Private originLocationNumberField As Integer

        ''' <summary>
        ''' Flag fields stay False on a new instance, so by default none of this class's value-typed
        ''' elements is written.
        ''' </summary>
        Private originLocationNumberFieldSpecified As Boolean

        Private originServiceAreaField As String

        Private destinationLocationIdField As String

        ''' <summary>
        ''' Mirrors the origin pair: use DestinationLocationNumberSpecified to tell a real 0 from a
        ''' missing number.
        ''' </summary>
        Private destinationLocationNumberField As Integer

        Private destinationLocationNumberFieldSpecified As Boolean

        Private destinationServiceAreaField As String

        Private destinationLocationStateOrProvinceCodeField As String

        ''' <summary>
        ''' Date defaults to Date.MinValue, which is what a reader sees when the reply had no
        ''' DeliveryDate, unless it checks the flag.
        ''' </summary>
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

        ''' <summary>
        ''' The three transit fields share one enum type but each has its own flag field, so they
        ''' are tracked and written separately.
        ''' </summary>
        Private transitTimeField As TransitTimeType

        Private transitTimeFieldSpecified As Boolean

        Private maximumTransitTimeField As TransitTimeType

        Private maximumTransitTimeFieldSpecified As Boolean

        Private customTransitTimeField As TransitTimeType

        Private customTransitTimeFieldSpecified As Boolean

        Private ineligibleForMoneyBackGuaranteeField As Boolean

        Private ineligibleForMoneyBackGuaranteeFieldSpecified As Boolean

        ''' <summary>
        ''' Array of enum values; it starts as Nothing like the other array fields.
        ''' </summary>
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
            Set(ByVal value As String)
                Me.ursaPrefixCodeField = value
            End Set
        End Property

        Public Property UrsaSuffixCode() As String
            Get
                Return Me.ursaSuffixCodeField
            End Get
            Set(ByVal value As String)
                Me.ursaSuffixCodeField = value
            End Set
        End Property

        Public Property OriginLocationId() As String
            Get
                Return Me.originLocationIdField
            End Get
            Set(ByVal value As String)
                Me.originLocationIdField = value
            End Set
        End Property

        Public Property OriginLocationNumber() As Integer
            Get
                Return Me.originLocationNumberField
            End Get
            Set(ByVal value As Integer)
                Me.originLocationNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property OriginLocationNumberSpecified() As Boolean
            Get
                Return Me.originLocationNumberFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.originLocationNumberFieldSpecified = value
            End Set
        End Property

        Public Property OriginServiceArea() As String
            Get
                Return Me.originServiceAreaField
            End Get
            Set(ByVal value As String)
                Me.originServiceAreaField = value
            End Set
        End Property

        Public Property DestinationLocationId() As String
            Get
                Return Me.destinationLocationIdField
            End Get
            Set(ByVal value As String)
                Me.destinationLocationIdField = value
            End Set
        End Property

        Public Property DestinationLocationNumber() As Integer
            Get
                Return Me.destinationLocationNumberField
            End Get
            Set(ByVal value As Integer)
                Me.destinationLocationNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DestinationLocationNumberSpecified() As Boolean
            Get
                Return Me.destinationLocationNumberFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.destinationLocationNumberFieldSpecified = value
            End Set
        End Property

        Public Property DestinationServiceArea() As String
            Get
                Return Me.destinationServiceAreaField
            End Get
            Set(ByVal value As String)
                Me.destinationServiceAreaField = value
            End Set
        End Property

        Public Property DestinationLocationStateOrProvinceCode() As String
            Get
                Return Me.destinationLocationStateOrProvinceCodeField
            End Get
            Set(ByVal value As String)
                Me.destinationLocationStateOrProvinceCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType date makes the serializer write only the calendar day. For example, a value
        ''' whose time of day is 14:30 is written without the time and comes back at 00:00, so any
        ''' time part set here is lost on a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property DeliveryDate() As Date
            Get
                Return Me.deliveryDateField
            End Get
            Set(ByVal value As Date)
                Me.deliveryDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DeliveryDateSpecified() As Boolean
            Get
                Return Me.deliveryDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.deliveryDateFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A separate member from DeliveryDate, not derived from it; the two can disagree and
        ''' nothing here reconciles them.
        ''' </summary>
        Public Property DeliveryDay() As DayOfWeekType
            Get
                Return Me.deliveryDayField
            End Get
            Set(ByVal value As DayOfWeekType)
                Me.deliveryDayField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DeliveryDaySpecified() As Boolean
            Get
                Return Me.deliveryDayFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.deliveryDayFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' DataType time writes only the time of day. The date part of the Date value is not
        ''' written, so after reading only the time portion carries information.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")> _
        Public Property PublishedDeliveryTime() As Date
            Get
                Return Me.publishedDeliveryTimeField
            End Get
            Set(ByVal value As Date)
                Me.publishedDeliveryTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PublishedDeliveryTimeSpecified() As Boolean
            Get
                Return Me.publishedDeliveryTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.publishedDeliveryTimeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Same date-only handling as DeliveryDate, with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property CommitDate() As Date
            Get
                Return Me.commitDateField
            End Get
            Set(ByVal value As Date)
                Me.commitDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CommitDateSpecified() As Boolean
            Get
                Return Me.commitDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.commitDateFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of CommitDate in the same way DeliveryDay is independent of DeliveryDate.
        ''' </summary>
        Public Property CommitDay() As DayOfWeekType
            Get
                Return Me.commitDayField
            End Get
            Set(ByVal value As DayOfWeekType)
                Me.commitDayField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CommitDaySpecified() As Boolean
            Get
                Return Me.commitDayFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.commitDayFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' TransitTime, MaximumTransitTime and CustomTransitTime are separate elements with
        ''' separate flags, and a reply may fill any subset of them.
        ''' </summary>
        Public Property TransitTime() As TransitTimeType
            Get
                Return Me.transitTimeField
            End Get
            Set(ByVal value As TransitTimeType)
                Me.transitTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TransitTimeSpecified() As Boolean
            Get
                Return Me.transitTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.transitTimeFieldSpecified = value
            End Set
        End Property

        Public Property MaximumTransitTime() As TransitTimeType
            Get
                Return Me.maximumTransitTimeField
            End Get
            Set(ByVal value As TransitTimeType)
                Me.maximumTransitTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property MaximumTransitTimeSpecified() As Boolean
            Get
                Return Me.maximumTransitTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.maximumTransitTimeFieldSpecified = value
            End Set
        End Property

        Public Property CustomTransitTime() As TransitTimeType
            Get
                Return Me.customTransitTimeField
            End Get
            Set(ByVal value As TransitTimeType)
                Me.customTransitTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CustomTransitTimeSpecified() As Boolean
            Get
                Return Me.customTransitTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.customTransitTimeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Another Boolean whose False default is ambiguous without
        ''' IneligibleForMoneyBackGuaranteeSpecified.
        ''' </summary>
        Public Property IneligibleForMoneyBackGuarantee() As Boolean
            Get
                Return Me.ineligibleForMoneyBackGuaranteeField
            End Get
            Set(ByVal value As Boolean)
                Me.ineligibleForMoneyBackGuaranteeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IneligibleForMoneyBackGuaranteeSpecified() As Boolean
            Get
                Return Me.ineligibleForMoneyBackGuaranteeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ineligibleForMoneyBackGuaranteeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written as one DeliveryEligibilities element per array entry with no wrapper, each
        ''' holding an enum value's XML text; element order follows the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DeliveryEligibilities")> _
        Public Property DeliveryEligibilities() As GroundDeliveryEligibilityType()
            Get
                Return Me.deliveryEligibilitiesField
            End Get
            Set(ByVal value As GroundDeliveryEligibilityType())
                Me.deliveryEligibilitiesField = value
            End Set
        End Property

        ''' <summary>
        ''' The Astra strings and the location strings after them are plain text with no flags; each
        ''' is omitted when Nothing.
        ''' </summary>
        Public Property AstraPlannedServiceLevel() As String
            Get
                Return Me.astraPlannedServiceLevelField
            End Get
            Set(ByVal value As String)
                Me.astraPlannedServiceLevelField = value
            End Set
        End Property

        Public Property AstraDescription() As String
            Get
                Return Me.astraDescriptionField
            End Get
            Set(ByVal value As String)
                Me.astraDescriptionField = value
            End Set
        End Property

        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set(ByVal value As String)
                Me.postalCodeField = value
            End Set
        End Property

        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set(ByVal value As String)
                Me.stateOrProvinceCodeField = value
            End Set
        End Property

        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set(ByVal value As String)
                Me.countryCodeField = value
            End Set
        End Property

        Public Property AirportId() As String
            Get
                Return Me.airportIdField
            End Get
            Set(ByVal value As String)
                Me.airportIdField = value
            End Set
        End Property

        Public Property ServiceCode() As String
            Get
                Return Me.serviceCodeField
            End Get
            Set(ByVal value As String)
                Me.serviceCodeField = value
            End Set
        End Property

        Public Property PackagingCode() As String
            Get
                Return Me.packagingCodeField
            End Get
            Set(ByVal value As String)
                Me.packagingCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' The last declared member, so its element is written last within this block.
        ''' </summary>
        Public Property Scac() As String
            Get
                Return Me.scacField
            End Get
            Set(ByVal value As String)
                Me.scacField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry of CompletedShipmentDetail.AccessDetail, written inside an AccessorDetails
    ''' element. Only Role needs a flag; the three strings are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PendingShipmentAccessorDetail

        Private roleField As AccessorRoleType

        Private roleFieldSpecified As Boolean

        Private userIdField As String

        Private passwordField As String

        Private emailLabelUrlField As String

        ''' <summary>
        ''' With RoleSpecified False the enum default is returned and no Role element is written.
        ''' </summary>
        Public Property Role() As AccessorRoleType
            Get
                Return Me.roleField
            End Get
            Set(ByVal value As AccessorRoleType)
                Me.roleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.roleFieldSpecified = value
            End Set
        End Property

        Public Property UserId() As String
            Get
                Return Me.userIdField
            End Get
            Set(ByVal value As String)
                Me.userIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Handled exactly like the other strings: whatever is assigned is written as element text
        ''' when it is not Nothing.
        ''' </summary>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set(ByVal value As String)
                Me.passwordField = value
            End Set
        End Property

        Public Property EmailLabelUrl() As String
            Get
                Return Me.emailLabelUrlField
            End Get
            Set(ByVal value As String)
                Me.emailLabelUrlField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Tag details under CompletedShipmentDetail.TagDetail. Its three Date members each use a
    ''' different XML form, chosen by the DataType on each property, so they are not interchangeable
    ''' even though they share a type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedTagDetail

        Private confirmationNumberField As String

        Private accessTimeField As String

        ''' <summary>
        ''' The serialized form of this field depends on the DataType on CutoffTime, not on the
        ''' field itself.
        ''' </summary>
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
            Set(ByVal value As String)
                Me.confirmationNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String with DataType duration, so the serializer passes the duration text
        ''' through unchanged rather than converting it to TimeSpan; any parsing is left to the
        ''' caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="duration")> _
        Public Property AccessTime() As String
            Get
                Return Me.accessTimeField
            End Get
            Set(ByVal value As String)
                Me.accessTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Only the time of day is written, and the flag below controls whether the element appears
        ''' at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")> _
        Public Property CutoffTime() As Date
            Get
                Return Me.cutoffTimeField
            End Get
            Set(ByVal value As Date)
                Me.cutoffTimeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CutoffTimeSpecified() As Boolean
            Get
                Return Me.cutoffTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cutoffTimeFieldSpecified = value
            End Set
        End Property

        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set(ByVal value As String)
                Me.locationField = value
            End Set
        End Property

        ''' <summary>
        ''' There is no DataType here, so unlike CutoffTime and DispatchDate the full date and time
        ''' are written and read back.
        ''' </summary>
        Public Property DeliveryCommitment() As Date
            Get
                Return Me.deliveryCommitmentField
            End Get
            Set(ByVal value As Date)
                Me.deliveryCommitmentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DeliveryCommitmentSpecified() As Boolean
            Get
                Return Me.deliveryCommitmentFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.deliveryCommitmentFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Date-only, like the dates in ShipmentOperationalDetail; a time part set here is dropped
        ''' when written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property DispatchDate() As Date
            Get
                Return Me.dispatchDateField
            End Get
            Set(ByVal value As Date)
                Me.dispatchDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DispatchDateSpecified() As Boolean
            Get
                Return Me.dispatchDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dispatchDateFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' SmartPost details under CompletedShipmentDetail.SmartPostDetail. If the object is present
    ''' but both flags are False, it is written as an empty element, since neither member qualifies
    ''' for output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedSmartPostDetail

        Private pickUpCarrierField As CarrierCodeType

        Private pickUpCarrierFieldSpecified As Boolean

        Private machinableField As Boolean

        Private machinableFieldSpecified As Boolean

        ''' <summary>
        ''' Same CarrierCodeType as CompletedShipmentDetail.CarrierCode, but with its own flag.
        ''' </summary>
        Public Property PickUpCarrier() As CarrierCodeType
            Get
                Return Me.pickUpCarrierField
            End Get
            Set(ByVal value As CarrierCodeType)
                Me.pickUpCarrierField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PickUpCarrierSpecified() As Boolean
            Get
                Return Me.pickUpCarrierFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pickUpCarrierFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' A Boolean with the usual ambiguity: check MachinableSpecified before reading False as an
        ''' answer.
        ''' </summary>
        Public Property Machinable() As Boolean
            Get
                Return Me.machinableField
            End Get
            Set(ByVal value As Boolean)
                Me.machinableField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property MachinableSpecified() As Boolean
            Get
                Return Me.machinableFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.machinableFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups three optional reference members with no flags. Each missing one is Nothing after
    ''' reading and omitted when writing, so a hazardous block may carry any combination of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedHazardousShipmentDetail

        Private hazardousSummaryDetailField As CompletedHazardousSummaryDetail

        Private dryIceDetailField As ShipmentDryIceDetail

        Private adrLicenseField As AdrLicenseDetail

        Public Property HazardousSummaryDetail() As CompletedHazardousSummaryDetail
            Get
                Return Me.hazardousSummaryDetailField
            End Get
            Set(ByVal value As CompletedHazardousSummaryDetail)
                Me.hazardousSummaryDetailField = value
            End Set
        End Property

        Public Property DryIceDetail() As ShipmentDryIceDetail
            Get
                Return Me.dryIceDetailField
            End Get
            Set(ByVal value As ShipmentDryIceDetail)
                Me.dryIceDetailField = value
            End Set
        End Property

        Public Property AdrLicense() As AdrLicenseDetail
            Get
                Return Me.adrLicenseField
            End Get
            Set(ByVal value As AdrLicenseDetail)
                Me.adrLicenseField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedHazardousSummaryDetail

        Private smallQuantityExceptionPackageCountField As String

        ''' <summary>
        ''' The nonNegativeInteger DataType on a String keeps the count as text, so callers convert
        ''' it themselves and must expect Nothing when the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property SmallQuantityExceptionPackageCount() As String
            Get
                Return Me.smallQuantityExceptionPackageCountField
            End Get
            Set(ByVal value As String)
                Me.smallQuantityExceptionPackageCountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Dry ice totals under CompletedHazardousShipmentDetail.DryIceDetail: the package count is
    ''' text, and the weight is a nested Weight element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentDryIceDetail

        Private packageCountField As String

        Private totalWeightField As Weight

        ''' <summary>
        ''' Same text handling as SmallQuantityExceptionPackageCount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set(ByVal value As String)
                Me.packageCountField = value
            End Set
        End Property

        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set(ByVal value As Weight)
                Me.totalWeightField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds one element level: the license number is reached as AdrLicense, then
    ''' LicenseOrPermitDetail, then Number, so readers must check both objects for Nothing on the
    ''' way down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class AdrLicenseDetail

        Private licenseOrPermitDetailField As LicenseOrPermitDetail

        Public Property LicenseOrPermitDetail() As LicenseOrPermitDetail
            Get
                Return Me.licenseOrPermitDetailField
            End Get
            Set(ByVal value As LicenseOrPermitDetail)
                Me.licenseOrPermitDetailField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class LicenseOrPermitDetail

        ''' <summary>
        ''' Optional text; Nothing omits the Number element.
        ''' </summary>
        Private numberField As String

        Private effectiveDateField As Date

        Private effectiveDateFieldSpecified As Boolean

        Private expirationDateField As Date

        Private expirationDateFieldSpecified As Boolean

        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set(ByVal value As String)
                Me.numberField = value
            End Set
        End Property

        ''' <summary>
        ''' EffectiveDate and ExpirationDate have separate flags, and nothing here requires one to
        ''' come before the other or both to be present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set(ByVal value As Date)
                Me.effectiveDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property ExpirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set(ByVal value As Date)
                Me.expirationDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ExpirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Rating data under CompletedShipmentDetail.ShipmentRating: an optional rate type with a flag,
    ''' a Money reference and a flat list of rate details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentRating

        Private actualRateTypeField As ReturnedRateType

        Private actualRateTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Money is a reference here; Nothing omits the EffectiveNetDiscount element.
        ''' </summary>
        Private effectiveNetDiscountField As Money

        Private shipmentRateDetailsField() As ShipmentRateDetail

        ''' <summary>
        ''' With ActualRateTypeSpecified False this returns the enum default, not a marker of
        ''' absence.
        ''' </summary>
        Public Property ActualRateType() As ReturnedRateType
            Get
                Return Me.actualRateTypeField
            End Get
            Set(ByVal value As ReturnedRateType)
                Me.actualRateTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ActualRateTypeSpecified() As Boolean
            Get
                Return Me.actualRateTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.actualRateTypeFieldSpecified = value
            End Set
        End Property

        Public Property EffectiveNetDiscount() As Money
            Get
                Return Me.effectiveNetDiscountField
            End Get
            Set(ByVal value As Money)
                Me.effectiveNetDiscountField = value
            End Set
        End Property

        ''' <summary>
        ''' Flat repeated ShipmentRateDetails elements with no wrapper, in array order; the property
        ''' stays Nothing when none were present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentRateDetails")>
        Public Property ShipmentRateDetails() As ShipmentRateDetail()
            Get
                Return Me.shipmentRateDetailsField
            End Get
            Set(ByVal value As ShipmentRateDetail())
                Me.shipmentRateDetailsField = value
            End Set
        End Property
    End Class

End Namespace
