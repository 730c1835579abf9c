' Defines the data classes that XmlSerializer writes to, and reads back from, the rate service's
' XML messages. Each class is only properties over private fields, with no other logic. A reply
' arrives as RateReply: its Notifications report problems and its RateReplyDetails carry one
' result per service. Request and document parts nest further objects by reference, for example
' PackageSpecialServicesRequested holding CodDetail or DangerousGoodsDetail, and CustomLabelDetail
' holding entries positioned by CustomLabelPosition. Optional value-type members are paired with
' an XmlIgnore'd Boolean whose name ends in Specified. The serializer writes such a member only
' when its flag is True, and sets the flag when it reads the element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.Xml


Namespace RateService_v12
    
    ''' <summary>
    ''' Serializable lets the runtime's binary serializers copy every private field, the Specified
    ''' flags included. DebuggerStepThrough makes the debugger step over these accessors. The
    ''' XmlType namespace is the same on every class here and qualifies the child elements. A
    ''' message whose elements use another namespace will not bind to these properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class SignatureOptionDetail
        Inherits Object
        
        ''' <summary>
        ''' Holds an enum, which can never be Nothing. An unset field therefore holds the enum's
        ''' zero value, and only the companion flag below can tell "absent" from "chosen".
        ''' </summary>
        Private optionTypeField As SignatureOptionType
        
        ''' <summary>
        ''' XmlSerializer writes OptionType only while this is True. Assigning OptionType alone
        ''' leaves the element out of the XML. When reading, the serializer sets this flag to True
        ''' if an OptionType element was present.
        ''' </summary>
        Private optionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so it needs no Specified flag. Nothing omits the SignatureReleaseNumber
        ''' element, and any other string is written as element text.
        ''' </summary>
        Private signatureReleaseNumberField As String
        
        ''' <summary>
        ''' Returns the raw enum even when OptionTypeSpecified is False. Code reading a deserialized
        ''' instance should check the flag first, because a missing element leaves this at the zero
        ''' value.
        ''' </summary>
        Public Property OptionType() As SignatureOptionType
            Get
                Return Me.optionTypeField
            End Get
            Set
                Me.optionTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still links it to
        ''' OptionType by the name pattern "member name plus Specified", so renaming either property
        ''' breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OptionTypeSpecified() As Boolean
            Get
                Return Me.optionTypeFieldSpecified
            End Get
            Set
                Me.optionTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property SignatureReleaseNumber() As String
            Get
                Return Me.signatureReleaseNumberField
            End Get
            Set
                Me.signatureReleaseNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry in RateReply.Notifications. Severity is the only value-type member and so the only
    ''' one with a Specified companion. Source, Code, Message and LocalizedMessage are strings,
    ''' omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Notification
        Inherits Object
        
        ''' <summary>
        ''' Left at the enum's zero value whenever the Severity element is missing from the XML that
        ''' was read.
        ''' </summary>
        Private severityField As NotificationSeverityType
        
        ''' <summary>
        ''' For a Notification read from XML, Severity is meaningful only when this is True. An
        ''' element without a Severity child yields False here and the zero enum value above.
        ''' </summary>
        Private severityFieldSpecified As Boolean
        
        Private sourceField As String
        
        Private codeField As String
        
        Private messageField As String
        
        Private localizedMessageField As String
        
        ''' <summary>
        ''' Can be Nothing when the notification carries no MessageParameters elements, so
        ''' null-check before looping.
        ''' </summary>
        Private messageParametersField() As NotificationParameter
        
        ''' <summary>
        ''' The getter does no checking. Pair reads with SeveritySpecified as described on the
        ''' field.
        ''' </summary>
        Public Property Severity() As NotificationSeverityType
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SeveritySpecified() As Boolean
            Get
                Return Me.severityFieldSpecified
            End Get
            Set
                Me.severityFieldSpecified = value
            End Set
        End Property
        
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property LocalizedMessage() As String
            Get
                Return Me.localizedMessageField
            End Get
            Set
                Me.localizedMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A named XmlElement on an array flattens it. Each NotificationParameter becomes its own
        ''' MessageParameters element directly under Notification, with no wrapping list element. A
        ''' Nothing array writes no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MessageParameters")>  _
        Public Property MessageParameters() As NotificationParameter()
            Get
                Return Me.messageParametersField
            End Get
            Set
                ' Stores the caller's array reference unchanged. Later edits to that same array
                ' change what this Notification serializes.
                Me.messageParametersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A pair of strings attached to a Notification through MessageParameters. Either part is left
    ''' out of the XML when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class NotificationParameter
        Inherits Object
        
        ''' <summary>
        ''' Plain string with no format rule enforced here.
        ''' </summary>
        Private idField As String
        
        Private valueField As String
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named Value, like the implicit setter parameter. Inside Set, the bare
        ''' name value refers to the parameter, and the property is reached only through Me.
        ''' </summary>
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
    ''' One rated result inside RateReply.RateReplyDetails. It combines service, packaging, delivery
    ''' and transit fields with its own RatedShipmentDetails array. Most scalar members are enums,
    ''' Dates or Booleans, so reading them safely means checking the matching Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RateReplyDetail
        Inherits Object
        
        ''' <summary>
        ''' Enum field. A reply that omits ServiceType leaves it at the zero value, which looks like
        ''' a real service unless ServiceTypeSpecified is checked.
        ''' </summary>
        Private serviceTypeField As ServiceType
        
        ''' <summary>
        ''' Set by the serializer when a ServiceType element is read. Set it by hand when building
        ''' an instance that must emit ServiceType.
        ''' </summary>
        Private serviceTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same absent-versus-zero rule as ServiceType. Its flag is packagingTypeFieldSpecified.
        ''' </summary>
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum array written as repeated AppliedOptions elements. Because it is an array, it needs
        ''' no Specified flag: Nothing means no elements.
        ''' </summary>
        Private appliedOptionsField() As ServiceOptionType
        
        ''' <summary>
        ''' Single nested object. Nothing omits the whole AppliedSubOptions element.
        ''' </summary>
        Private appliedSubOptionsField As ServiceSubOptionDetail
        
        Private deliveryStationField As String
        
        ''' <summary>
        ''' Enum guarded by deliveryDayOfWeekFieldSpecified. Without the flag, a missing day reads
        ''' as the enum's zero member.
        ''' </summary>
        Private deliveryDayOfWeekField As DayOfWeekType
        
        Private deliveryDayOfWeekFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date is a value type. It is written as a full xs:dateTime including time of day, because
        ''' no DataType narrows it. Its default value cannot mean "no timestamp" on its own.
        ''' </summary>
        Private deliveryTimestampField As Date
        
        ''' <summary>
        ''' Only when this is True does DeliveryTimestamp reach the XML. A reply without the element
        ''' leaves this False and the Date at its default.
        ''' </summary>
        Private deliveryTimestampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Repeated CommitDetails elements, flattened like the other named-element arrays in this
        ''' class.
        ''' </summary>
        Private commitDetailsField() As CommitDetail
        
        Private destinationAirportIdField As String
        
        ''' <summary>
        ''' Booleans need a flag to express absence. Together with the flag below this gives three
        ''' states: absent, explicit False and explicit True.
        ''' </summary>
        Private ineligibleForMoneyBackGuaranteeField As Boolean
        
        ''' <summary>
        ''' Worked case: a reply containing IneligibleForMoneyBackGuarantee with text false sets
        ''' this True and the value False. A reply without that element leaves both False, so the
        ''' value alone cannot separate the two.
        ''' </summary>
        Private ineligibleForMoneyBackGuaranteeFieldSpecified As Boolean
        
        Private originServiceAreaField As String
        
        Private destinationServiceAreaField As String
        
        ''' <summary>
        ''' TransitTime and MaximumTransitTime share the same enum type, each with its own flag.
        ''' Either can be present without the other.
        ''' </summary>
        Private transitTimeField As TransitTimeType
        
        Private transitTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Read MaximumTransitTime only when maximumTransitTimeFieldSpecified is True. Otherwise it
        ''' holds the zero value of the enum.
        ''' </summary>
        Private maximumTransitTimeField As TransitTimeType
        
        Private maximumTransitTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum guarded by signatureOptionFieldSpecified. Separate from the request-side
        ''' SignatureOptionDetail class, which carries its own OptionType.
        ''' </summary>
        Private signatureOptionField As SignatureOptionType
        
        Private signatureOptionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum with a flag like the others. The rate amounts themselves are inside
        ''' RatedShipmentDetails.
        ''' </summary>
        Private actualRateTypeField As ReturnedRateType
        
        Private actualRateTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each element of this array is one RatedShipmentDetail. It can be Nothing if the reply
        ''' contains none.
        ''' </summary>
        Private ratedShipmentDetailsField() As RatedShipmentDetail
        
        ''' <summary>
        ''' The property shares its name with its enum type. The As clause resolves to the type, and
        ''' Me.serviceTypeField is the stored value.
        ''' </summary>
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the document. The serializer pairs it with ServiceType
        ''' by name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened array: every ServiceOptionType value becomes one AppliedOptions element under
        ''' this detail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AppliedOptions")>  _
        Public Property AppliedOptions() As ServiceOptionType()
            Get
                Return Me.appliedOptionsField
            End Get
            Set
                Me.appliedOptionsField = value
            End Set
        End Property
        
        Public Property AppliedSubOptions() As ServiceSubOptionDetail
            Get
                Return Me.appliedSubOptionsField
            End Get
            Set
                Me.appliedSubOptionsField = value
            End Set
        End Property
        
        Public Property DeliveryStation() As String
            Get
                Return Me.deliveryStationField
            End Get
            Set
                Me.deliveryStationField = value
            End Set
        End Property
        
        Public Property DeliveryDayOfWeek() As DayOfWeekType
            Get
                Return Me.deliveryDayOfWeekField
            End Get
            Set
                Me.deliveryDayOfWeekField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDayOfWeekSpecified() As Boolean
            Get
                Return Me.deliveryDayOfWeekFieldSpecified
            End Get
            Set
                Me.deliveryDayOfWeekFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter returns the stored Date whether or not DeliveryTimestampSpecified is True.
        ''' Callers decide validity from the flag.
        ''' </summary>
        Public Property DeliveryTimestamp() As Date
            Get
                Return Me.deliveryTimestampField
            End Get
            Set
                Me.deliveryTimestampField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryTimestampSpecified() As Boolean
            Get
                Return Me.deliveryTimestampFieldSpecified
            End Get
            Set
                Me.deliveryTimestampFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each CommitDetail is written as a sibling CommitDetails element. Assigning an empty
        ''' array writes none, just as Nothing does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CommitDetails")>  _
        Public Property CommitDetails() As CommitDetail()
            Get
                Return Me.commitDetailsField
            End Get
            Set
                Me.commitDetailsField = value
            End Set
        End Property
        
        Public Property DestinationAirportId() As String
            Get
                Return Me.destinationAirportIdField
            End Get
            Set
                Me.destinationAirportIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this without IneligibleForMoneyBackGuaranteeSpecified cannot distinguish "not
        ''' sent" from False.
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
        
        Public Property OriginServiceArea() As String
            Get
                Return Me.originServiceAreaField
            End Get
            Set
                Me.originServiceAreaField = value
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
        
        Public Property SignatureOption() As SignatureOptionType
            Get
                Return Me.signatureOptionField
            End Get
            Set
                Me.signatureOptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SignatureOptionSpecified() As Boolean
            Get
                Return Me.signatureOptionFieldSpecified
            End Get
            Set
                Me.signatureOptionFieldSpecified = value
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Array of RatedShipmentDetail, written as repeated RatedShipmentDetails elements with no
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RatedShipmentDetails")>  _
        Public Property RatedShipmentDetails() As RatedShipmentDetail()
            Get
                Return Me.ratedShipmentDetailsField
            End Get
            Set
                ' Keeps the caller's array reference as is; nothing is copied.
                Me.ratedShipmentDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Top-level reply object. HighestSeverity has no Specified companion, so it is always written.
    ''' On reading, it keeps the enum's zero value if the element is missing. Notifications and
    ''' RateReplyDetails are flat repeated elements that may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RateReply
        Inherits Object
        
        ''' <summary>
        ''' Unlike Notification.Severity, this enum has no flag. A reply lacking the element cannot
        ''' be told apart from one carrying the zero member.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Each Notification becomes a Notifications element. Null-check before looping, since a
        ''' reply may carry none.
        ''' </summary>
        Private notificationsField() As Notification
        
        ''' <summary>
        ''' Nested object with CustomerTransactionId and Localization. Nothing omits the
        ''' TransactionDetail element.
        ''' </summary>
        Private transactionDetailField As TransactionDetail
        
        ''' <summary>
        ''' When the serializer creates a VersionId, the VersionId field initializers run first. Any
        ''' member missing from the XML therefore keeps its default, for example Major stays 18,
        ''' rather than becoming zero.
        ''' </summary>
        Private versionField As VersionId
        
        ''' <summary>
        ''' Flattened array of per-service results, read in element order.
        ''' </summary>
        Private rateReplyDetailsField() As RateReplyDetail
        
        ''' <summary>
        ''' Always serialized, because no HighestSeveritySpecified companion exists for the
        ''' serializer to consult.
        ''' </summary>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Named XmlElement on the array: each RateReplyDetail is a sibling RateReplyDetails
        ''' element directly under the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RateReplyDetails")>  _
        Public Property RateReplyDetails() As RateReplyDetail()
            Get
                Return Me.rateReplyDetailsField
            End Get
            Set
                Me.rateReplyDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a caller-chosen transaction string with an optional Localization. Both are reference
    ''' types, omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class TransactionDetail
        Inherits Object
        
        ''' <summary>
        ''' Free-form text. This class places no length or format limit on it.
        ''' </summary>
        Private customerTransactionIdField As String
        
        ''' <summary>
        ''' Shares the Localization class with ShippingDocumentEMailDetail. Changing Localization's
        ''' members changes the XML shape in both places.
        ''' </summary>
        Private localizationField As Localization
        
        Public Property CustomerTransactionId() As String
            Get
                Return Me.customerTransactionIdField
            End Get
            Set
                Me.customerTransactionIdField = value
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
    ''' Two strings, LanguageCode and LocaleCode. Each is written only when non-Nothing, and the
    ''' class does not check that the pair is consistent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Localization
        Inherits Object
        
        Private languageCodeField As String
        
        Private localeCodeField As String
        
        Public Property LanguageCode() As String
            Get
                Return Me.languageCodeField
            End Get
            Set
                Me.languageCodeField = value
            End Set
        End Property
        
        Public Property LocaleCode() As String
            Get
                Return Me.localeCodeField
            End Get
            Set
                Me.localeCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Marks which service version a message targets. Its field initializers give a new instance
    ''' ServiceId "crs", Major 18, Intermediate 0 and Minor 0, so New VersionId() already carries
    ''' those values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class VersionId
        Inherits Object
        
        ''' <summary>
        ''' Initialized before any constructor body runs. Assigning Nothing through ServiceId later
        ''' removes the ServiceId element, and another string replaces the default.
        ''' </summary>
        Private serviceIdField As String = "crs"
        
        ''' <summary>
        ''' Integer with no Specified flag, so it is always written. Overwriting it with zero still
        ''' emits a Major element holding 0.
        ''' </summary>
        Private majorField As Integer = 18
        
        ''' <summary>
        ''' Zero here is a real value and is written, unlike flag-guarded integers such as
        ''' CustomLabelBarcodeEntry.BarHeight.
        ''' </summary>
        Private intermediateField As Integer = 0
        
        ''' <summary>
        ''' Same always-written rule as Intermediate. A default instance sends Minor as 0.
        ''' </summary>
        Private minorField As Integer = 0
        
        Public Property ServiceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set
                Me.serviceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain setter with no range check. Any Integer, negative ones included, is stored and
        ''' written.
        ''' </summary>
        Public Property Major() As Integer
            Get
                Return Me.majorField
            End Get
            Set
                Me.majorField = value
            End Set
        End Property
        
        Public Property Intermediate() As Integer
            Get
                Return Me.intermediateField
            End Get
            Set
                Me.intermediateField = value
            End Set
        End Property
        
        Public Property Minor() As Integer
            Get
                Return Me.minorField
            End Get
            Set
                Me.minorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one content line. All four members are strings, so each one is omitted when
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ContentRecord
        Inherits Object
        
        Private partNumberField As String
        
        Private itemNumberField As String
        
        ''' <summary>
        ''' Text holding a quantity. Keeping it a String lets the XSD nonNegativeInteger value
        ''' exceed the range of Integer.
        ''' </summary>
        Private receivedQuantityField As String
        
        Private descriptionField As String
        
        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        Public Property ItemNumber() As String
            Get
                Return Me.itemNumberField
            End Get
            Set
                Me.itemNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType nonNegativeInteger types the element in the schema. The setter stores any text
        ''' unchanged, for example "-1", so numeric validity depends on the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ReceivedQuantity() As String
            Get
                Return Me.receivedQuantityField
            End Get
            Set
                Me.receivedQuantityField = value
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
    ''' Holds a single optional enum. With RecipientTypeSpecified left False, a non-Nothing
    ''' AlcoholDetail serializes as an empty AlcoholDetail element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class AlcoholDetail
        Inherits Object
        
        Private recipientTypeField As AlcoholRecipientType
        
        ''' <summary>
        ''' Must be set True alongside RecipientType, or the recipient type never reaches the
        ''' request.
        ''' </summary>
        Private recipientTypeFieldSpecified As Boolean
        
        Public Property RecipientType() As AlcoholRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set
                Me.recipientTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RecipientTypeSpecified() As Boolean
            Get
                Return Me.recipientTypeFieldSpecified
            End Get
            Set
                Me.recipientTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two independent flat arrays. EnhancementTypes are enums and Content are strings, each
    ''' written as repeated elements of its own name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class PriorityAlertDetail
        Inherits Object
        
        ''' <summary>
        ''' Enum array. Arrays need no Specified flag, so Nothing simply writes no EnhancementTypes
        ''' elements.
        ''' </summary>
        Private enhancementTypesField() As PriorityAlertEnhancementType
        
        ''' <summary>
        ''' Each string in the array becomes one Content element, in array order.
        ''' </summary>
        Private contentField() As String
        
        <System.Xml.Serialization.XmlElementAttribute("EnhancementTypes")>  _
        Public Property EnhancementTypes() As PriorityAlertEnhancementType()
            Get
                Return Me.enhancementTypesField
            End Get
            Set
                Me.enhancementTypesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Content")>  _
        Public Property Content() As String()
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Collects per-package special services. SpecialServiceTypes is a flat enum array, and each
    ''' detail object beside it is written only when non-Nothing. The class does not tie the listed
    ''' types to the detail objects supplied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class PackageSpecialServicesRequested
        Inherits Object
        
        ''' <summary>
        ''' Repeated SpecialServiceTypes elements, one per enum value in the array.
        ''' </summary>
        Private specialServiceTypesField() As PackageSpecialServiceType
        
        ''' <summary>
        ''' Nested CodDetail. Nothing omits the element entirely.
        ''' </summary>
        Private codDetailField As CodDetail
        
        ''' <summary>
        ''' Nested DangerousGoodsDetail, itself a large object with its own Specified-guarded
        ''' members.
        ''' </summary>
        Private dangerousGoodsDetailField As DangerousGoodsDetail
        
        ''' <summary>
        ''' Weight object. Nothing leaves the DryIceWeight element out.
        ''' </summary>
        Private dryIceWeightField As Weight
        
        ''' <summary>
        ''' Reuses SignatureOptionDetail, whose OptionType is written only when its flag is set.
        ''' </summary>
        Private signatureOptionDetailField As SignatureOptionDetail
        
        Private priorityAlertDetailField As PriorityAlertDetail
        
        Private alcoholDetailField As AlcoholDetail
        
        ''' <summary>
        ''' Flattening attribute: the array has no wrapper element in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As PackageSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
        
        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set
                Me.codDetailField = value
            End Set
        End Property
        
        Public Property DangerousGoodsDetail() As DangerousGoodsDetail
            Get
                Return Me.dangerousGoodsDetailField
            End Get
            Set
                Me.dangerousGoodsDetailField = value
            End Set
        End Property
        
        Public Property DryIceWeight() As Weight
            Get
                Return Me.dryIceWeightField
            End Get
            Set
                Me.dryIceWeightField = value
            End Set
        End Property
        
        Public Property SignatureOptionDetail() As SignatureOptionDetail
            Get
                Return Me.signatureOptionDetailField
            End Get
            Set
                Me.signatureOptionDetailField = value
            End Set
        End Property
        
        Public Property PriorityAlertDetail() As PriorityAlertDetail
            Get
                Return Me.priorityAlertDetailField
            End Get
            Set
                Me.priorityAlertDetailField = value
            End Set
        End Property
        
        Public Property AlcoholDetail() As AlcoholDetail
            Get
                Return Me.alcoholDetailField
            End Get
            Set
                Me.alcoholDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Details for a collect-on-delivery request. Amount, recipient, financial institution and
    ''' return tracking are nested objects. CollectionType and ReferenceIndicator are enums, each
    ''' needing its Specified flag to be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CodDetail
        Inherits Object
        
        ''' <summary>
        ''' Money object. The amount's own structure lives in the Money class.
        ''' </summary>
        Private codCollectionAmountField As Money
        
        ''' <summary>
        ''' Nested CodAddTransportationChargesDetail. Nothing omits it.
        ''' </summary>
        Private addTransportationChargesDetailField As CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' Enum guarded by collectionTypeFieldSpecified. Without the flag, its zero value is never
        ''' written.
        ''' </summary>
        Private collectionTypeField As CodCollectionType
        
        Private collectionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reuses Party, the same class used for NaftaProducer.Producer.
        ''' </summary>
        Private codRecipientField As Party
        
        ''' <summary>
        ''' ContactAndAddress object. Nothing omits the element.
        ''' </summary>
        Private financialInstitutionContactAndAddressField As ContactAndAddress
        
        Private remitToNameField As String
        
        ''' <summary>
        ''' Second enum in this class with its own flag. It is independent of
        ''' CollectionTypeSpecified.
        ''' </summary>
        Private referenceIndicatorField As CodReturnReferenceIndicatorType
        
        Private referenceIndicatorFieldSpecified As Boolean
        
        ''' <summary>
        ''' TrackingId object, written only when non-Nothing.
        ''' </summary>
        Private returnTrackingIdField As TrackingId
        
        Public Property CodCollectionAmount() As Money
            Get
                Return Me.codCollectionAmountField
            End Get
            Set
                Me.codCollectionAmountField = value
            End Set
        End Property
        
        Public Property AddTransportationChargesDetail() As CodAddTransportationChargesDetail
            Get
                Return Me.addTransportationChargesDetailField
            End Get
            Set
                Me.addTransportationChargesDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter returns the stored enum regardless of CollectionTypeSpecified.
        ''' </summary>
        Public Property CollectionType() As CodCollectionType
            Get
                Return Me.collectionTypeField
            End Get
            Set
                Me.collectionTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CollectionTypeSpecified() As Boolean
            Get
                Return Me.collectionTypeFieldSpecified
            End Get
            Set
                Me.collectionTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property CodRecipient() As Party
            Get
                Return Me.codRecipientField
            End Get
            Set
                Me.codRecipientField = value
            End Set
        End Property
        
        Public Property FinancialInstitutionContactAndAddress() As ContactAndAddress
            Get
                Return Me.financialInstitutionContactAndAddressField
            End Get
            Set
                Me.financialInstitutionContactAndAddressField = value
            End Set
        End Property
        
        Public Property RemitToName() As String
            Get
                Return Me.remitToNameField
            End Get
            Set
                Me.remitToNameField = value
            End Set
        End Property
        
        Public Property ReferenceIndicator() As CodReturnReferenceIndicatorType
            Get
                Return Me.referenceIndicatorField
            End Get
            Set
                Me.referenceIndicatorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceIndicatorSpecified() As Boolean
            Get
                Return Me.referenceIndicatorFieldSpecified
            End Get
            Set
                Me.referenceIndicatorFieldSpecified = value
            End Set
        End Property
        
        Public Property ReturnTrackingId() As TrackingId
            Get
                Return Me.returnTrackingIdField
            End Get
            Set
                Me.returnTrackingIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three independent enums, each with its own flag. Worked case: setting ChargeBasis plus
    ''' ChargeBasisSpecified = True writes one ChargeBasis child. RateTypeBasis and ChargeBasisLevel
    ''' stay out even though their fields hold zero values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CodAddTransportationChargesDetail
        Inherits Object
        
        ''' <summary>
        ''' Zero-valued until set, and not written unless rateTypeBasisFieldSpecified is True.
        ''' </summary>
        Private rateTypeBasisField As RateTypeBasisType
        
        Private rateTypeBasisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Guarded by chargeBasisFieldSpecified, just below.
        ''' </summary>
        Private chargeBasisField As CodAddTransportationChargeBasisType
        
        Private chargeBasisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Guarded by chargeBasisLevelFieldSpecified. Each flag controls only its own member.
        ''' </summary>
        Private chargeBasisLevelField As ChargeBasisLevelType
        
        Private chargeBasisLevelFieldSpecified As Boolean
        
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
        
        Public Property ChargeBasis() As CodAddTransportationChargeBasisType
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
        
        Public Property ChargeBasisLevel() As ChargeBasisLevelType
            Get
                Return Me.chargeBasisLevelField
            End Get
            Set
                Me.chargeBasisLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisLevelSpecified() As Boolean
            Get
                Return Me.chargeBasisLevelFieldSpecified
            End Get
            Set
                Me.chargeBasisLevelFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Account number, taxpayer identifications, contact and address for one party. Every member is
    ''' a reference type or an array, so none needs a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Party
        Inherits Object
        
        ''' <summary>
        ''' String, not a number, so leading zeros survive the round trip.
        ''' </summary>
        Private accountNumberField As String
        
        ''' <summary>
        ''' Flattened into repeated Tins elements, one per TaxpayerIdentification.
        ''' </summary>
        Private tinsField() As TaxpayerIdentification
        
        ''' <summary>
        ''' Contact object, the same class DangerousGoodsDetail uses for
        ''' InfectiousSubstanceResponsibleContact.
        ''' </summary>
        Private contactField As Contact
        
        Private addressField As Address
        
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Tins")>  _
        Public Property Tins() As TaxpayerIdentification()
            Get
                Return Me.tinsField
            End Get
            Set
                Me.tinsField = value
            End Set
        End Property
        
        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One tax identifier. TinType and the two dates are value types, each with a flag. Number and
    ''' Usage are strings, omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class TaxpayerIdentification
        Inherits Object
        
        ''' <summary>
        ''' Enum guarded by tinTypeFieldSpecified.
        ''' </summary>
        Private tinTypeField As TinType
        
        Private tinTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as text, so formatting characters in the identifier pass through unchanged.
        ''' </summary>
        Private numberField As String
        
        Private usageField As String
        
        ''' <summary>
        ''' No DataType attribute, so this is written as a full xs:dateTime with time of day.
        ''' DateRange instead narrows its Dates to a date only.
        ''' </summary>
        Private effectiveDateField As Date
        
        ''' <summary>
        ''' Must be True for EffectiveDate to appear. A Date field cannot hold Nothing.
        ''' </summary>
        Private effectiveDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pairing as EffectiveDate, using expirationDateFieldSpecified. The class does not
        ''' check that expiration follows effective date.
        ''' </summary>
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        Public Property TinType() As TinType
            Get
                Return Me.tinTypeField
            End Get
            Set
                Me.tinTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TinTypeSpecified() As Boolean
            Get
                Return Me.tinTypeFieldSpecified
            End Get
            Set
                Me.tinTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        Public Property Usage() As String
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DangerousGoodsDetail
        Inherits Object
        
        ''' <summary>
        ''' Regulation, accessibility, cargo-aircraft and packing values are value types with flags.
        ''' Options and Containers are flat arrays. The remaining members are strings or nested
        ''' objects, omitted when Nothing.
        ''' </summary>
        Private regulationField As HazardousCommodityRegulationType
        
        ''' <summary>
        ''' False leaves Regulation out even if the enum field was assigned.
        ''' </summary>
        Private regulationFieldSpecified As Boolean
        
        Private accessibilityField As DangerousGoodsAccessibilityType
        
        Private accessibilityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean with a flag, so three states are possible. Worked case: True plus a True flag
        ''' writes true; False plus a True flag writes false; a False flag writes nothing.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each HazardousCommodityOptionType value becomes an Options element.
        ''' </summary>
        Private optionsField() As HazardousCommodityOptionType
        
        ''' <summary>
        ''' Enum guarded by packingOptionFieldSpecified.
        ''' </summary>
        Private packingOptionField As DangerousGoodsPackingOptionType
        
        Private packingOptionFieldSpecified As Boolean
        
        Private referenceIdField As String
        
        ''' <summary>
        ''' Repeated Containers elements, each a DangerousGoodsContainer object.
        ''' </summary>
        Private containersField() As DangerousGoodsContainer
        
        ''' <summary>
        ''' Single HazardousCommodityPackagingDetail. Nothing omits it.
        ''' </summary>
        Private packagingField As HazardousCommodityPackagingDetail
        
        Private signatoryField As DangerousGoodsSignatory
        
        ''' <summary>
        ''' Plain string. No phone-number format is enforced here.
        ''' </summary>
        Private emergencyContactNumberField As String
        
        Private offerorField As String
        
        ''' <summary>
        ''' Uses the same Contact class as Party.Contact.
        ''' </summary>
        Private infectiousSubstanceResponsibleContactField As Contact
        
        Private additionalHandlingField As String
        
        ''' <summary>
        ''' Nested RadioactivityDetail, written only when non-Nothing.
        ''' </summary>
        Private radioactivityDetailField As RadioactivityDetail
        
        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set
                Me.regulationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegulationSpecified() As Boolean
            Get
                Return Me.regulationFieldSpecified
            End Get
            Set
                Me.regulationFieldSpecified = value
            End Set
        End Property
        
        Public Property Accessibility() As DangerousGoodsAccessibilityType
            Get
                Return Me.accessibilityField
            End Get
            Set
                Me.accessibilityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AccessibilitySpecified() As Boolean
            Get
                Return Me.accessibilityFieldSpecified
            End Get
            Set
                Me.accessibilityFieldSpecified = value
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Flattening attribute for Options; no wrapper element is produced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Options")>  _
        Public Property Options() As HazardousCommodityOptionType()
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        Public Property PackingOption() As DangerousGoodsPackingOptionType
            Get
                Return Me.packingOptionField
            End Get
            Set
                Me.packingOptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingOptionSpecified() As Boolean
            Get
                Return Me.packingOptionFieldSpecified
            End Get
            Set
                Me.packingOptionFieldSpecified = value
            End Set
        End Property
        
        Public Property ReferenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattening attribute for Containers, matching Options.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Containers")>  _
        Public Property Containers() As DangerousGoodsContainer()
            Get
                Return Me.containersField
            End Get
            Set
                Me.containersField = value
            End Set
        End Property
        
        Public Property Packaging() As HazardousCommodityPackagingDetail
            Get
                Return Me.packagingField
            End Get
            Set
                Me.packagingField = value
            End Set
        End Property
        
        Public Property Signatory() As DangerousGoodsSignatory
            Get
                Return Me.signatoryField
            End Get
            Set
                Me.signatoryField = value
            End Set
        End Property
        
        Public Property EmergencyContactNumber() As String
            Get
                Return Me.emergencyContactNumberField
            End Get
            Set
                Me.emergencyContactNumberField = value
            End Set
        End Property
        
        Public Property Offeror() As String
            Get
                Return Me.offerorField
            End Get
            Set
                Me.offerorField = value
            End Set
        End Property
        
        Public Property InfectiousSubstanceResponsibleContact() As Contact
            Get
                Return Me.infectiousSubstanceResponsibleContactField
            End Get
            Set
                Me.infectiousSubstanceResponsibleContactField = value
            End Set
        End Property
        
        Public Property AdditionalHandling() As String
            Get
                Return Me.additionalHandlingField
            End Get
            Set
                Me.additionalHandlingField = value
            End Set
        End Property
        
        Public Property RadioactivityDetail() As RadioactivityDetail
            Get
                Return Me.radioactivityDetailField
            End Get
            Set
                Me.radioactivityDetailField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class ShippingDocumentDispositionDetail

        ''' <summary>
        ''' The classes from here on omit Inherits Object, which changes nothing because every class
        ''' already derives from Object. This class says how shipping documents are delivered: two
        ''' flag-guarded enums plus optional e-mail and print settings.
        ''' </summary>
        Private dispositionTypeField As ShippingDocumentDispositionType

        ''' <summary>
        ''' Must be True for DispositionType to be written.
        ''' </summary>
        Private dispositionTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Enum guarded by groupingFieldSpecified. It is a different enum type from
        ''' ShippingDocumentEMailDetail.Grouping.
        ''' </summary>
        Private groupingField As ShippingDocumentGroupingType

        Private groupingFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing omits the EMailDetail element. The class does not check that it agrees with
        ''' DispositionType.
        ''' </summary>
        Private eMailDetailField As ShippingDocumentEMailDetail

        ''' <summary>
        ''' Print settings. Only PrinterId is defined on ShippingDocumentPrintDetail.
        ''' </summary>
        Private printDetailField As ShippingDocumentPrintDetail

        '''<remarks/>
        Public Property DispositionType() As ShippingDocumentDispositionType
            Get
                Return Me.dispositionTypeField
            End Get
            Set(ByVal value As ShippingDocumentDispositionType)
                ' The explicit ByVal parameter here behaves the same as the implicit value
                ' parameter used by the earlier classes.
                Me.dispositionTypeField = value
            End Set
        End Property

        '''<remarks/>
        <XmlIgnoreAttribute()> _
        Public Property DispositionTypeSpecified() As Boolean
            Get
                Return Me.dispositionTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dispositionTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Grouping() As ShippingDocumentGroupingType
            Get
                Return Me.groupingField
            End Get
            Set(ByVal value As ShippingDocumentGroupingType)
                Me.groupingField = value
            End Set
        End Property

        '''<remarks/>
        <XmlIgnoreAttribute()> _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.groupingFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property EMailDetail() As ShippingDocumentEMailDetail
            Get
                Return Me.eMailDetailField
            End Get
            Set(ByVal value As ShippingDocumentEMailDetail)
                Me.eMailDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PrintDetail() As ShippingDocumentPrintDetail
            Get
                Return Me.printDetailField
            End Get
            Set(ByVal value As ShippingDocumentPrintDetail)
                Me.printDetailField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class ShippingDocumentEMailDetail

        ''' <summary>
        ''' E-mail recipients for shipping documents, written as repeated EMailRecipients elements.
        ''' </summary>
        Private eMailRecipientsField() As ShippingDocumentEMailRecipient

        ''' <summary>
        ''' Enum distinct from ShippingDocumentDispositionDetail.Grouping, with its own flag.
        ''' </summary>
        Private groupingField As ShippingDocumentEMailGroupingType

        Private groupingFieldSpecified As Boolean

        ''' <summary>
        ''' Shared Localization class, also used by TransactionDetail.
        ''' </summary>
        Private localizationField As Localization

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EMailRecipients")> _
        Public Property EMailRecipients() As ShippingDocumentEMailRecipient()
            Get
                Return Me.eMailRecipientsField
            End Get
            Set(ByVal value() As ShippingDocumentEMailRecipient)
                ' Keeps the caller's array itself. Adding recipients later requires assigning a
                ' new array, because arrays do not grow.
                Me.eMailRecipientsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Grouping() As ShippingDocumentEMailGroupingType
            Get
                Return Me.groupingField
            End Get
            Set(ByVal value As ShippingDocumentEMailGroupingType)
                Me.groupingField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.groupingFieldSpecified = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class ShippingDocumentEMailRecipient

        ''' <summary>
        ''' Recipient kind enum. It is omitted unless recipientTypeFieldSpecified is True.
        ''' </summary>
        Private recipientTypeField As EMailNotificationRecipientType

        Private recipientTypeFieldSpecified As Boolean

        ''' <summary>
        ''' E-mail address stored as plain text. No format check happens in this class.
        ''' </summary>
        Private addressField As String

        '''<remarks/>
        Public Property RecipientType() As EMailNotificationRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set(ByVal value As EMailNotificationRecipientType)
                Me.recipientTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RecipientTypeSpecified() As Boolean
            Get
                Return Me.recipientTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.recipientTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set(ByVal value As String)
                Me.addressField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class ShippingDocumentPrintDetail

        ''' <summary>
        ''' Only member of ShippingDocumentPrintDetail. Nothing yields an empty PrintDetail element
        ''' if the object itself is present.
        ''' </summary>
        Private printerIdField As String

        '''<remarks/>
        Public Property PrinterId() As String
            Get
                Return Me.printerIdField
            End Get
            Set(ByVal value As String)
                Me.printerIdField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class LinearMeasure

        ''' <summary>
        ''' Decimal, a value type, so it needs a flag to be omittable.
        ''' </summary>
        Private valueField As Decimal

        ''' <summary>
        ''' Worked case: Value = 12.5D with ValueSpecified True and UnitsSpecified False writes only
        ''' the Value element. Units appears once its own flag is also set.
        ''' </summary>
        Private valueFieldSpecified As Boolean

        ''' <summary>
        ''' Enum guarded by unitsFieldSpecified. It is independent of the Value flag.
        ''' </summary>
        Private unitsField As LinearUnits

        Private unitsFieldSpecified As Boolean

        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Decimal)
                Me.valueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As LinearUnits)
                Me.unitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.unitsFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class FreightAddressLabelDetail

        ''' <summary>
        ''' No Specified companion, so Format is written whenever the serializer can emit it. How it
        ''' is written depends on the ShippingDocumentFormat type.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' String typed as XSD nonNegativeInteger. Any text is stored, so the caller must supply
        ''' digits.
        ''' </summary>
        Private copiesField As String

        ''' <summary>
        ''' Enum guarded by startingPositionFieldSpecified.
        ''' </summary>
        Private startingPositionField As PageQuadrantType

        Private startingPositionFieldSpecified As Boolean

        ''' <summary>
        ''' Nested DocTabContent, which holds zone and barcode settings.
        ''' </summary>
        Private docTabContentField As DocTabContent

        ''' <summary>
        ''' Only meaningful together with CustomContent. Both are written independently, and the
        ''' flag gates this enum alone.
        ''' </summary>
        Private customContentPositionField As RelativeVerticalPositionType

        Private customContentPositionFieldSpecified As Boolean

        ''' <summary>
        ''' CustomLabelDetail object with text, graphic, box, text-box and barcode entries.
        ''' </summary>
        Private customContentField As CustomLabelDetail

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property Copies() As String
            Get
                Return Me.copiesField
            End Get
            Set(ByVal value As String)
                Me.copiesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property StartingPosition() As PageQuadrantType
            Get
                Return Me.startingPositionField
            End Get
            Set(ByVal value As PageQuadrantType)
                Me.startingPositionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property StartingPositionSpecified() As Boolean
            Get
                Return Me.startingPositionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.startingPositionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set(ByVal value As DocTabContent)
                Me.docTabContentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomContentPosition() As RelativeVerticalPositionType
            Get
                Return Me.customContentPositionField
            End Get
            Set(ByVal value As RelativeVerticalPositionType)
                Me.customContentPositionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CustomContentPositionSpecified() As Boolean
            Get
                Return Me.customContentPositionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.customContentPositionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set(ByVal value As CustomLabelDetail)
                Me.customContentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DocTabContent

        ''' <summary>
        ''' Enum guarded by docTabContentTypeFieldSpecified.
        ''' </summary>
        Private docTabContentTypeField As DocTabContentType

        Private docTabContentTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Unlike the flat arrays elsewhere, Zone001 uses XmlArrayItem. It serializes as one
        ''' Zone001 wrapper element with a DocTabZoneSpecifications child per entry. IsNullable
        ''' False means Nothing entries are skipped rather than written as nil elements.
        ''' </summary>
        Private zone001Field() As DocTabZoneSpecification

        ''' <summary>
        ''' Barcoded settings reuse DocTabZoneSpecification through their Specification member.
        ''' </summary>
        Private barcodedField As DocTabContentBarcoded

        '''<remarks/>
        Public Property DocTabContentType() As DocTabContentType
            Get
                Return Me.docTabContentTypeField
            End Get
            Set(ByVal value As DocTabContentType)
                Me.docTabContentTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DocTabContentTypeSpecified() As Boolean
            Get
                Return Me.docTabContentTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.docTabContentTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("DocTabZoneSpecifications", IsNullable:=False)> _
        Public Property Zone001() As DocTabZoneSpecification()
            Get
                ' Returns the array inside the wrapper element. A Nothing array writes no Zone001
                ' element at all.
                Return Me.zone001Field
            End Get
            Set(ByVal value() As DocTabZoneSpecification)
                Me.zone001Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property Barcoded() As DocTabContentBarcoded
            Get
                Return Me.barcodedField
            End Get
            Set(ByVal value As DocTabContentBarcoded)
                Me.barcodedField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DocTabZoneSpecification

        ''' <summary>
        ''' Text typed as XSD positiveInteger. The setter accepts any string, including "0".
        ''' </summary>
        Private zoneNumberField As String

        Private headerField As String

        ''' <summary>
        ''' The field name gains a second Field suffix because the property itself is named
        ''' DataField.
        ''' </summary>
        Private dataFieldField As String

        Private literalValueField As String

        ''' <summary>
        ''' Enum guarded by justificationFieldSpecified.
        ''' </summary>
        Private justificationField As DocTabZoneJustificationType

        Private justificationFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property ZoneNumber() As String
            Get
                Return Me.zoneNumberField
            End Get
            Set(ByVal value As String)
                Me.zoneNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Header() As String
            Get
                Return Me.headerField
            End Get
            Set(ByVal value As String)
                Me.headerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DataField() As String
            Get
                Return Me.dataFieldField
            End Get
            Set(ByVal value As String)
                Me.dataFieldField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LiteralValue() As String
            Get
                Return Me.literalValueField
            End Get
            Set(ByVal value As String)
                Me.literalValueField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Justification() As DocTabZoneJustificationType
            Get
                Return Me.justificationField
            End Get
            Set(ByVal value As DocTabZoneJustificationType)
                Me.justificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property JustificationSpecified() As Boolean
            Get
                Return Me.justificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.justificationFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DocTabContentBarcoded

        ''' <summary>
        ''' Enum guarded by symbologyFieldSpecified.
        ''' </summary>
        Private symbologyField As BarcodeSymbologyType

        Private symbologyFieldSpecified As Boolean

        ''' <summary>
        ''' Reuses DocTabZoneSpecification, so one zone description can appear both here and in a
        ''' Zone001 list.
        ''' </summary>
        Private specificationField As DocTabZoneSpecification

        '''<remarks/>
        Public Property Symbology() As BarcodeSymbologyType
            Get
                Return Me.symbologyField
            End Get
            Set(ByVal value As BarcodeSymbologyType)
                Me.symbologyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SymbologySpecified() As Boolean
            Get
                Return Me.symbologyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.symbologyFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Specification() As DocTabZoneSpecification
            Get
                Return Me.specificationField
            End Get
            Set(ByVal value As DocTabZoneSpecification)
                Me.specificationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelDetail

        ''' <summary>
        ''' Enum guarded by coordinateUnitsFieldSpecified. Positions in all entry arrays are
        ''' expressed in these units.
        ''' </summary>
        Private coordinateUnitsField As CustomLabelCoordinateUnits

        Private coordinateUnitsFieldSpecified As Boolean

        ''' <summary>
        ''' Five flat arrays follow. Each entry kind is written as its own repeated element name.
        ''' </summary>
        Private textEntriesField() As CustomLabelTextEntry

        Private graphicEntriesField() As CustomLabelGraphicEntry

        Private boxEntriesField() As CustomLabelBoxEntry

        Private textBoxEntriesField() As CustomLabelTextBoxEntry

        ''' <summary>
        ''' Repeated BarcodeEntries elements, one per CustomLabelBarcodeEntry.
        ''' </summary>
        Private barcodeEntriesField() As CustomLabelBarcodeEntry

        '''<remarks/>
        Public Property CoordinateUnits() As CustomLabelCoordinateUnits
            Get
                Return Me.coordinateUnitsField
            End Get
            Set(ByVal value As CustomLabelCoordinateUnits)
                Me.coordinateUnitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CoordinateUnitsSpecified() As Boolean
            Get
                Return Me.coordinateUnitsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.coordinateUnitsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TextEntries")> _
        Public Property TextEntries() As CustomLabelTextEntry()
            Get
                Return Me.textEntriesField
            End Get
            Set(ByVal value() As CustomLabelTextEntry)
                Me.textEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GraphicEntries")> _
        Public Property GraphicEntries() As CustomLabelGraphicEntry()
            Get
                Return Me.graphicEntriesField
            End Get
            Set(ByVal value() As CustomLabelGraphicEntry)
                Me.graphicEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BoxEntries")> _
        Public Property BoxEntries() As CustomLabelBoxEntry()
            Get
                Return Me.boxEntriesField
            End Get
            Set(ByVal value() As CustomLabelBoxEntry)
                Me.boxEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TextBoxEntries")> _
        Public Property TextBoxEntries() As CustomLabelTextBoxEntry()
            Get
                Return Me.textBoxEntriesField
            End Get
            Set(ByVal value() As CustomLabelTextBoxEntry)
                Me.textBoxEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BarcodeEntries")> _
        Public Property BarcodeEntries() As CustomLabelBarcodeEntry()
            Get
                Return Me.barcodeEntriesField
            End Get
            Set(ByVal value() As CustomLabelBarcodeEntry)
                Me.barcodeEntriesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelTextEntry

        ''' <summary>
        ''' Placement of this text entry, given as a CustomLabelPosition.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private formatField As String

        ''' <summary>
        ''' Each string becomes one DataFields element.
        ''' </summary>
        Private dataFieldsField() As String

        Private thermalFontIdField As String

        Private fontNameField As String

        ''' <summary>
        ''' Text typed as XSD positiveInteger, unlike the Integer members of
        ''' CustomLabelBarcodeEntry.
        ''' </summary>
        Private fontSizeField As String

        ''' <summary>
        ''' Enum guarded by rotationFieldSpecified.
        ''' </summary>
        Private rotationField As RotationType

        Private rotationFieldSpecified As Boolean

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")> _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value() As String)
                Me.dataFieldsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set(ByVal value As String)
                Me.thermalFontIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set(ByVal value As String)
                Me.fontNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set(ByVal value As String)
                Me.fontSizeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set(ByVal value As RotationType)
                Me.rotationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rotationFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelPosition

        ''' <summary>
        ''' X is text typed as nonNegativeInteger with no flag, so it is written whenever
        ''' non-Nothing. Y is an Integer with YSpecified, so the two coordinates are omitted under
        ''' different rules.
        ''' </summary>
        Private xField As String

        ''' <summary>
        ''' Worked case: X = "10", Y = 20 and YSpecified left False writes only the X element.
        ''' Setting YSpecified True adds Y with text 20.
        ''' </summary>
        Private yField As Integer

        Private yFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property X() As String
            Get
                Return Me.xField
            End Get
            Set(ByVal value As String)
                Me.xField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Y() As Integer
            Get
                Return Me.yField
            End Get
            Set(ByVal value As Integer)
                ' Stores negative values too. This class has no lower bound.
                Me.yField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property YSpecified() As Boolean
            Get
                Return Me.yFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.yFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelGraphicEntry

        ''' <summary>
        ''' Position of the graphic; Nothing omits it.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private printerGraphicIdField As String

        ''' <summary>
        ''' Text name of the graphic file. No path handling happens in this class.
        ''' </summary>
        Private fileGraphicFullNameField As String

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PrinterGraphicId() As String
            Get
                Return Me.printerGraphicIdField
            End Get
            Set(ByVal value As String)
                Me.printerGraphicIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FileGraphicFullName() As String
            Get
                Return Me.fileGraphicFullNameField
            End Get
            Set(ByVal value As String)
                Me.fileGraphicFullNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelBoxEntry

        ''' <summary>
        ''' Two corners in CustomLabelPosition form. The class does not check that the top-left lies
        ''' above and left of the bottom-right.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition

        Private bottomRightCornerField As CustomLabelPosition

        '''<remarks/>
        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.topLeftCornerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.bottomRightCornerField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelTextBoxEntry

        ''' <summary>
        ''' Carries both a corner pair and a Position, plus the text members of
        ''' CustomLabelTextEntry. Each is written independently when present.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition

        Private bottomRightCornerField As CustomLabelPosition

        Private positionField As CustomLabelPosition

        Private formatField As String

        Private dataFieldsField() As String

        Private thermalFontIdField As String

        Private fontNameField As String

        ''' <summary>
        ''' Text typed as positiveInteger, the same as CustomLabelTextEntry.FontSize.
        ''' </summary>
        Private fontSizeField As String

        Private rotationField As RotationType

        ''' <summary>
        ''' Flag for Rotation. Without it, the rotation enum is never written.
        ''' </summary>
        Private rotationFieldSpecified As Boolean

        '''<remarks/>
        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.topLeftCornerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.bottomRightCornerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")> _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value() As String)
                Me.dataFieldsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set(ByVal value As String)
                Me.thermalFontIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set(ByVal value As String)
                Me.fontNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set(ByVal value As String)
                Me.fontSizeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set(ByVal value As RotationType)
                Me.rotationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rotationFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelBarcodeEntry

        ''' <summary>
        ''' Position of the barcode, given as a CustomLabelPosition.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private formatField As String

        Private dataFieldsField() As String

        ''' <summary>
        ''' Integer guarded by barHeightFieldSpecified. Zero is never sent unless the flag is True.
        ''' </summary>
        Private barHeightField As Integer

        Private barHeightFieldSpecified As Boolean

        ''' <summary>
        ''' Same rule as BarHeight, with thinBarWidthFieldSpecified.
        ''' </summary>
        Private thinBarWidthField As Integer

        Private thinBarWidthFieldSpecified As Boolean

        ''' <summary>
        ''' Enum guarded by barcodeSymbologyFieldSpecified, the same enum type as
        ''' DocTabContentBarcoded.Symbology.
        ''' </summary>
        Private barcodeSymbologyField As BarcodeSymbologyType

        Private barcodeSymbologyFieldSpecified As Boolean

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")> _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value() As String)
                Me.dataFieldsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BarHeight() As Integer
            Get
                Return Me.barHeightField
            End Get
            Set(ByVal value As Integer)
                Me.barHeightField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property BarHeightSpecified() As Boolean
            Get
                Return Me.barHeightFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.barHeightFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property ThinBarWidth() As Integer
            Get
                Return Me.thinBarWidthField
            End Get
            Set(ByVal value As Integer)
                Me.thinBarWidthField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ThinBarWidthSpecified() As Boolean
            Get
                Return Me.thinBarWidthFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.thinBarWidthFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property BarcodeSymbology() As BarcodeSymbologyType
            Get
                Return Me.barcodeSymbologyField
            End Get
            Set(ByVal value As BarcodeSymbologyType)
                Me.barcodeSymbologyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property BarcodeSymbologySpecified() As Boolean
            Get
                Return Me.barcodeSymbologyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.barcodeSymbologyFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DangerousGoodsShippersDeclarationDetail

        ''' <summary>
        ''' Document format with no Specified flag.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' Repeated CustomerImageUsages elements. The same class is used by Op900Detail and
        ''' NaftaCertificateOfOriginDetail.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value() As CustomerImageUsage)
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomerImageUsage

        ''' <summary>
        ''' Enum guarded by typeFieldSpecified.
        ''' </summary>
        Private typeField As CustomerImageUsageType

        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' ImageId has an IdSpecified companion, so it is a value type whose zero value cannot mean
        ''' "absent".
        ''' </summary>
        Private idField As ImageId

        ''' <summary>
        ''' Must be True for Id to be written, independently of TypeSpecified.
        ''' </summary>
        Private idFieldSpecified As Boolean

        '''<remarks/>
        Public Property Type() As CustomerImageUsageType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As CustomerImageUsageType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Id() As ImageId
            Get
                Return Me.idField
            End Get
            Set(ByVal value As ImageId)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IdSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.idFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class Op900Detail

        ''' <summary>
        ''' No flag, so Format is written whenever the serializer can emit it.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' Enum guarded by referenceFieldSpecified.
        ''' </summary>
        Private referenceField As CustomerReferenceType

        Private referenceFieldSpecified As Boolean

        ''' <summary>
        ''' Flat CustomerImageUsages array, the same shape as in
        ''' DangerousGoodsShippersDeclarationDetail.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage

        ''' <summary>
        ''' Plain string. It is omitted when Nothing.
        ''' </summary>
        Private signatureNameField As String

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Reference() As CustomerReferenceType
            Get
                Return Me.referenceField
            End Get
            Set(ByVal value As CustomerReferenceType)
                Me.referenceField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ReferenceSpecified() As Boolean
            Get
                Return Me.referenceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.referenceFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value() As CustomerImageUsage)
                Me.customerImageUsagesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set(ByVal value As String)
                Me.signatureNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class NaftaProducer

        ''' <summary>
        ''' Text identifier for this producer.
        ''' </summary>
        Private idField As String

        ''' <summary>
        ''' Reuses Party, so account number, tax IDs, contact and address all come from that class.
        ''' </summary>
        Private producerField As Party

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
        Public Property Producer() As Party
            Get
                Return Me.producerField
            End Get
            Set(ByVal value As Party)
                Me.producerField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class NaftaCertificateOfOriginDetail

        ''' <summary>
        ''' No flag, so Format is written whenever the serializer can emit it.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' DateRange whose Begins and Ends are date-only values, each with its own flag.
        ''' </summary>
        Private blanketPeriodField As DateRange

        ''' <summary>
        ''' Enum guarded by importerSpecificationFieldSpecified.
        ''' </summary>
        Private importerSpecificationField As NaftaImporterSpecificationType

        Private importerSpecificationFieldSpecified As Boolean

        Private signatureContactField As Contact

        ''' <summary>
        ''' Enum guarded by producerSpecificationFieldSpecified. Producers below is a separate list
        ''' that this class does not tie to it.
        ''' </summary>
        Private producerSpecificationField As NaftaProducerSpecificationType

        Private producerSpecificationFieldSpecified As Boolean

        ''' <summary>
        ''' Repeated Producers elements, one per NaftaProducer.
        ''' </summary>
        Private producersField() As NaftaProducer

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BlanketPeriod() As DateRange
            Get
                Return Me.blanketPeriodField
            End Get
            Set(ByVal value As DateRange)
                Me.blanketPeriodField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ImporterSpecification() As NaftaImporterSpecificationType
            Get
                Return Me.importerSpecificationField
            End Get
            Set(ByVal value As NaftaImporterSpecificationType)
                Me.importerSpecificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ImporterSpecificationSpecified() As Boolean
            Get
                Return Me.importerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.importerSpecificationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SignatureContact() As Contact
            Get
                Return Me.signatureContactField
            End Get
            Set(ByVal value As Contact)
                Me.signatureContactField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProducerSpecification() As NaftaProducerSpecificationType
            Get
                Return Me.producerSpecificationField
            End Get
            Set(ByVal value As NaftaProducerSpecificationType)
                Me.producerSpecificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ProducerSpecificationSpecified() As Boolean
            Get
                Return Me.producerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.producerSpecificationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Producers")> _
        Public Property Producers() As NaftaProducer()
            Get
                Return Me.producersField
            End Get
            Set(ByVal value() As NaftaProducer)
                Me.producersField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value() As CustomerImageUsage)
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DateRange

        ''' <summary>
        ''' DataType date on the property writes only the date part. Any time of day in this field
        ''' is dropped during serialization.
        ''' </summary>
        Private beginsField As Date

        ''' <summary>
        ''' Begins appears only when this is True. A range can carry either end alone.
        ''' </summary>
        Private beginsFieldSpecified As Boolean

        ''' <summary>
        ''' Date-only like Begins. The class does not check that Ends follows Begins.
        ''' </summary>
        Private endsField As Date

        ''' <summary>
        ''' Set True to send Ends. On reading, it is set when an Ends element is present.
        ''' </summary>
        Private endsFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property Begins() As Date
            Get
                Return Me.beginsField
            End Get
            Set(ByVal value As Date)
                Me.beginsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property BeginsSpecified() As Boolean
            Get
                Return Me.beginsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.beginsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property Ends() As Date
            Get
                Return Me.endsField
            End Get
            Set(ByVal value As Date)
                Me.endsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property EndsSpecified() As Boolean
            Get
                Return Me.endsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.endsFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class GeneralAgencyAgreementDetail

        ''' <summary>
        ''' Sole member of GeneralAgencyAgreementDetail. It has no Specified flag, so it is written
        ''' whenever the serializer can emit it.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property
    End Class

End Namespace
