' Defines the XML data types that a web-service rate client sends and receives. On the reply side
' they carry an overall severity, notifications, a transaction echo, a version stamp and
' per-service rate details. On the request side they carry package special-service details such as
' COD, dangerous goods, signature, priority alert and alcohol options. Each class is a property
' bag whose properties read and write one private field directly, so how objects look on the wire
' comes only from the XmlSerializer attributes. Objects nest by reference, for example RateReply
' to RateReplyDetail and Notification arrays, and CodDetail to Party to TaxpayerIdentification;
' optional value-type elements pair with an XmlIgnore'd Specified flag that decides whether they
' are written and records whether they were read.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v14
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class SignatureOptionDetail
        
        ''' <summary>
        ''' Holds the enum's zero value until assigned; an enum is a value type and can never be
        ''' Nothing, so whether OptionType appears on the wire is decided by
        ''' optionTypeFieldSpecified instead.
        ''' </summary>
        Private optionTypeField As SignatureOptionType
        
        ''' <summary>
        ''' Starts False, so a new SignatureOptionDetail omits OptionType entirely; set it True
        ''' together with OptionType or the chosen option is dropped from the request without any
        ''' error.
        ''' </summary>
        Private optionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so Nothing alone means absent: the serializer writes no
        ''' SignatureReleaseNumber element for Nothing, and no companion flag is needed.
        ''' </summary>
        Private signatureReleaseNumberField As String
        
        Public Property OptionType() As SignatureOptionType
            Get
                Return Me.optionTypeField
            End Get
            Set
                Me.optionTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer recognises the name pattern
        ''' OptionType plus Specified, checks the flag before writing OptionType, and sets it True
        ''' when it reads a document containing that element. Example: OptionType assigned but flag
        ''' left False yields XML with no OptionType element at all.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class Notification
        
        ''' <summary>
        ''' Severity of this one notification; it is paired with severityFieldSpecified because a
        ''' reply may leave it out, which could otherwise not be told apart from the enum's zero
        ''' value.
        ''' </summary>
        Private severityField As NotificationSeverityType
        
        Private severityFieldSpecified As Boolean
        
        Private sourceField As String
        
        Private codeField As String
        
        Private messageField As String
        
        Private localizedMessageField As String
        
        ''' <summary>
        ''' Backing array for MessageParameters; it is Nothing until something assigns it, so loops
        ''' over it need a Nothing check first.
        ''' </summary>
        Private messageParametersField() As NotificationParameter
        
        Public Property Severity() As NotificationSeverityType
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, False here means the notification had no Severity element, so
        ''' Severity holds only its default and does not reflect a real level.
        ''' </summary>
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
        ''' XmlElementAttribute on an array makes each item a repeated MessageParameters element
        ''' placed directly inside the Notification, with no wrapping container; an empty or Nothing
        ''' array produces no such elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MessageParameters")>  _
        Public Property MessageParameters() As NotificationParameter()
            Get
                Return Me.messageParametersField
            End Get
            Set
                Me.messageParametersField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class NotificationParameter
        
        ''' <summary>
        ''' Id and Value together form one name/value pair; both are plain strings, so any parsing
        ''' or typing of Value is left to the code that reads it.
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
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class RateReplyDetail
        
        ''' <summary>
        ''' Read ServiceType only after checking ServiceTypeSpecified, since a detail without the
        ''' element still reports the enum's zero value here.
        ''' </summary>
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Arrays need no Specified flag, unlike the single enum properties, because Nothing
        ''' already means absent.
        ''' </summary>
        Private appliedOptionsField() As ServiceOptionType
        
        ''' <summary>
        ''' A single nested object rather than an array, so at most one AppliedSubOptions element is
        ''' written or read per detail.
        ''' </summary>
        Private appliedSubOptionsField As ServiceSubOptionDetail
        
        Private deliveryStationField As String
        
        Private deliveryDayOfWeekField As DayOfWeekType
        
        Private deliveryDayOfWeekFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date is a value type that defaults to Date.MinValue, so without
        ''' deliveryTimestampFieldSpecified an unset timestamp could not be told apart from one that
        ''' was actually sent.
        ''' </summary>
        Private deliveryTimestampField As Date
        
        Private deliveryTimestampFieldSpecified As Boolean
        
        Private commitDetailsField() As CommitDetail
        
        Private destinationAirportIdField As String
        
        ''' <summary>
        ''' A bare Boolean cannot express absent; the Specified companion separates an explicit
        ''' False from a reply that carried no such element.
        ''' </summary>
        Private ineligibleForMoneyBackGuaranteeField As Boolean
        
        Private ineligibleForMoneyBackGuaranteeFieldSpecified As Boolean
        
        Private originServiceAreaField As String
        
        Private destinationServiceAreaField As String
        
        ''' <summary>
        ''' TransitTime and MaximumTransitTime share the TransitTimeType enum but each has its own
        ''' Specified flag; setting one flag says nothing about the other.
        ''' </summary>
        Private transitTimeField As TransitTimeType
        
        Private transitTimeFieldSpecified As Boolean
        
        Private maximumTransitTimeField As TransitTimeType
        
        Private maximumTransitTimeFieldSpecified As Boolean
        
        Private signatureOptionField As SignatureOptionType
        
        Private signatureOptionFieldSpecified As Boolean
        
        Private actualRateTypeField As ReturnedRateType
        
        Private actualRateTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the rated shipment details in document order; the setter stores the array
        ''' reference as given, so later changes to the caller's array are visible through this
        ''' object.
        ''' </summary>
        Private ratedShipmentDetailsField() As RatedShipmentDetail
        
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When False, ServiceType still reads as the enum's zero value even though no service was
        ''' named, so branch on this flag first.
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
        
        ''' <summary>
        ''' Same convention as ServiceTypeSpecified, applied to PackagingType.
        ''' </summary>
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
        ''' Each enum value becomes its own repeated AppliedOptions element inside RateReplyDetail,
        ''' with no container element around them.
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
        
        ''' <summary>
        ''' DeliveryDayOfWeek and DeliveryTimestamp are independent elements; either can be present
        ''' without the other, so each has its own flag.
        ''' </summary>
        Public Property DeliveryDayOfWeek() As DayOfWeekType
            Get
                Return Me.deliveryDayOfWeekField
            End Get
            Set
                Me.deliveryDayOfWeekField = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only when DeliveryDayOfWeek should be written, or was present when read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDayOfWeekSpecified() As Boolean
            Get
                Return Me.deliveryDayOfWeekFieldSpecified
            End Get
            Set
                Me.deliveryDayOfWeekFieldSpecified = value
            End Set
        End Property
        
        Public Property DeliveryTimestamp() As Date
            Get
                Return Me.deliveryTimestampField
            End Get
            Set
                Me.deliveryTimestampField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is False the timestamp is neither written nor meaningful after a read;
        ''' DeliveryTimestamp then holds Date.MinValue unless code assigned it.
        ''' </summary>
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
        ''' Repeated CommitDetails elements, one per array item; Nothing writes none.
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
        ''' Read together with IneligibleForMoneyBackGuaranteeSpecified: a value of False with the
        ''' flag False means unknown, not eligible.
        ''' </summary>
        Public Property IneligibleForMoneyBackGuarantee() As Boolean
            Get
                Return Me.ineligibleForMoneyBackGuaranteeField
            End Get
            Set
                Me.ineligibleForMoneyBackGuaranteeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True for an explicit False to be written; otherwise the element is left out
        ''' whatever the Boolean holds.
        ''' </summary>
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
        
        ''' <summary>
        ''' Governs TransitTime only; MaximumTransitTime is gated separately.
        ''' </summary>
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
        
        ''' <summary>
        ''' Gates MaximumTransitTime independently of TransitTimeSpecified.
        ''' </summary>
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
        
        ''' <summary>
        ''' Gates SignatureOption; this enum shares its type with SignatureOptionDetail.OptionType
        ''' but the two values are stored and flagged separately.
        ''' </summary>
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
        
        ''' <summary>
        ''' When False, ActualRateType holds only the enum's zero value and does not say which rate
        ''' type applied.
        ''' </summary>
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
        ''' Repeated RatedShipmentDetails elements directly inside the detail; a detail with none
        ''' leaves this array as whatever it held before, Nothing for a new object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RatedShipmentDetails")>  _
        Public Property RatedShipmentDetails() As RatedShipmentDetail()
            Get
                Return Me.ratedShipmentDetailsField
            End Get
            Set
                Me.ratedShipmentDetailsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class RateReply
        
        ''' <summary>
        ''' Unlike the Severity of each Notification, this enum has no Specified companion, so the
        ''' serializer always writes it and a new RateReply sends the zero value until it is
        ''' assigned.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' One entry per notification in the reply; together with HighestSeverity this is where a
        ''' caller can look for problems.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        ''' <summary>
        ''' Nothing until assigned; a VersionId created with New already carries the default service
        ''' id and version numbers set by its constructor.
        ''' </summary>
        Private versionField As VersionId
        
        ''' <summary>
        ''' One RateReplyDetail per rated service option; Nothing when none were assigned.
        ''' </summary>
        Private rateReplyDetailsField() As RateReplyDetail
        
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Notification is serialized as its own repeated Notifications element rather than
        ''' inside a wrapper.
        ''' </summary>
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
        ''' Repeated RateReplyDetails elements; code iterating the result should allow for Nothing.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class TransactionDetail
        
        ''' <summary>
        ''' Whatever string is set here is sent unchanged; the class does no length or format
        ''' checking.
        ''' </summary>
        Private customerTransactionIdField As String
        
        ''' <summary>
        ''' A nested object, so Nothing omits the whole Localization element and its two codes.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class Localization
        
        ''' <summary>
        ''' LanguageCode and LocaleCode are independent strings; either may be Nothing, which omits
        ''' just that element.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class VersionId
        
        ''' <summary>
        ''' ServiceId is a reference type and is omitted when Nothing, whereas the three Integer
        ''' parts have no Specified flags and are always written, even when 0.
        ''' </summary>
        Private serviceIdField As String
        
        Private majorField As Integer
        
        Private intermediateField As Integer
        
        Private minorField As Integer
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor and calls it before applying
        ''' element values, so these defaults remain for any element missing from a document being
        ''' read.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Default service id; a document that carries its own ServiceId overwrites it during
            ' deserialization, and code can reassign it.
            Me.serviceIdField = "crs"
            ' Major 18 with intermediate and minor 0 gives version 18.0.0, matching the version
            ' number in the XML namespace on these types.
            Me.majorField = 18
            Me.intermediateField = 0
            Me.minorField = 0
        End Sub
        
        Public Property ServiceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set
                Me.serviceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Major alone leaves Intermediate and Minor untouched; a different version
        ''' requires setting all three parts so that they agree.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ContentRecord
        
        ''' <summary>
        ''' All four fields are strings; each is written only when it is not Nothing.
        ''' </summary>
        Private partNumberField As String
        
        Private itemNumberField As String
        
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
        ''' Typed String yet mapped to the schema's nonNegativeInteger, so long digit strings fit
        ''' without numeric overflow; callers must supply plain digits, for example "12" rather than
        ''' "-1" or "12.5".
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class AlcoholDetail
        
        ''' <summary>
        ''' An enum with a Specified companion, so an AlcoholDetail with the flag False serializes
        ''' as an empty element.
        ''' </summary>
        Private recipientTypeField As AlcoholRecipientType
        
        Private recipientTypeFieldSpecified As Boolean
        
        Public Property RecipientType() As AlcoholRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set
                Me.recipientTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set True along with RecipientType or the recipient type is not sent.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class PriorityAlertDetail
        
        ''' <summary>
        ''' EnhancementTypes and Content are separate arrays with no link between their positions;
        ''' each is written as its own run of repeated elements.
        ''' </summary>
        Private enhancementTypesField() As PriorityAlertEnhancementType
        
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
        
        ''' <summary>
        ''' Each string becomes a separate Content element; a Nothing entry inside the array is
        ''' skipped or written empty depending on serializer settings, so avoid putting Nothing in
        ''' it.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class PackageSpecialServicesRequested
        
        ''' <summary>
        ''' The list of requested special services; the detail objects below carry their parameters,
        ''' and nothing here checks that the two agree, for example a CodDetail set with no matching
        ''' type in the list.
        ''' </summary>
        Private specialServiceTypesField() As PackageSpecialServiceType
        
        ''' <summary>
        ''' Each detail is a reference; Nothing omits its whole element, so only the details that
        ''' were assigned are sent.
        ''' </summary>
        Private codDetailField As CodDetail
        
        Private dangerousGoodsDetailField As DangerousGoodsDetail
        
        Private dryIceWeightField As Weight
        
        Private signatureOptionDetailField As SignatureOptionDetail
        
        Private priorityAlertDetailField As PriorityAlertDetail
        
        Private alcoholDetailField As AlcoholDetail
        
        ''' <summary>
        ''' Repeated SpecialServiceTypes elements, one per enum value, directly inside this object.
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
        
        ''' <summary>
        ''' Weight is a nested object, so the dry ice amount and its unit travel together as one
        ''' element or not at all.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class CodDetail
        
        ''' <summary>
        ''' Money is a nested object; Nothing omits the collection amount element completely.
        ''' </summary>
        Private codCollectionAmountField As Money
        
        Private addTransportationChargesDetailField As CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' CollectionType and ReferenceIndicator are the only enum members here, and each is gated
        ''' by its own Specified flag.
        ''' </summary>
        Private collectionTypeField As CodCollectionType
        
        Private collectionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' CodRecipient and FinancialInstitutionContactAndAddress are independent nested objects;
        ''' setting one does not fill in the other.
        ''' </summary>
        Private codRecipientField As Party
        
        Private financialInstitutionContactAndAddressField As ContactAndAddress
        
        Private remitToNameField As String
        
        Private referenceIndicatorField As CodReturnReferenceIndicatorType
        
        Private referenceIndicatorFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested TrackingId reference; Nothing omits it.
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
        
        Public Property CollectionType() As CodCollectionType
            Get
                Return Me.collectionTypeField
            End Get
            Set
                Me.collectionTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False keeps CollectionType off the wire even when it has been assigned.
        ''' </summary>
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
        
        ''' <summary>
        ''' Governs ReferenceIndicator only.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' Three enums, each with its own Specified flag, so any mix of RateTypeBasis, ChargeBasis
        ''' and ChargeBasisLevel can be sent or left out independently.
        ''' </summary>
        Private rateTypeBasisField As RateTypeBasisType
        
        Private rateTypeBasisFieldSpecified As Boolean
        
        Private chargeBasisField As CodAddTransportationChargeBasisType
        
        Private chargeBasisFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' Set True to send RateTypeBasis; after a read it shows whether the element was present.
        ''' </summary>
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
        
        ''' <summary>
        ''' Set True to send ChargeBasis; False leaves it out.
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
        
        Public Property ChargeBasisLevel() As ChargeBasisLevelType
            Get
                Return Me.chargeBasisLevelField
            End Get
            Set
                Me.chargeBasisLevelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set True to send ChargeBasisLevel; False leaves it out.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class Party
        
        ''' <summary>
        ''' AccountNumber is a plain string with no checks; Contact and Address below are nested
        ''' objects omitted when Nothing.
        ''' </summary>
        Private accountNumberField As String
        
        Private tinsField() As TaxpayerIdentification
        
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
        
        ''' <summary>
        ''' Each TaxpayerIdentification becomes a repeated Tins element inside Party; Nothing sends
        ''' none.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class TaxpayerIdentification
        
        ''' <summary>
        ''' Party.Tins holds zero or more of these; each item carries its own type, number, usage
        ''' and optional date range.
        ''' </summary>
        Private tinTypeField As TinType
        
        Private tinTypeFieldSpecified As Boolean
        
        Private numberField As String
        
        Private usageField As String
        
        ''' <summary>
        ''' Both dates are value types defaulting to Date.MinValue, so their Specified flags are the
        ''' only way to mark a date as absent; the class does not check that EffectiveDate precedes
        ''' ExpirationDate.
        ''' </summary>
        Private effectiveDateField As Date
        
        Private effectiveDateFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' False keeps TinType off the wire, leaving Number without a stated type.
        ''' </summary>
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
        
        ''' <summary>
        ''' Must be True for EffectiveDate to be written; otherwise the assigned date is ignored.
        ''' </summary>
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
        
        ''' <summary>
        ''' Must be True for ExpirationDate to be written; False after a read means no expiration
        ''' was given.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class DangerousGoodsDetail
        
        ''' <summary>
        ''' Regulation and Accessibility are enums gated by Specified flags; a DangerousGoodsDetail
        ''' with both flags False sends neither.
        ''' </summary>
        Private regulationField As HazardousCommodityRegulationType
        
        Private regulationFieldSpecified As Boolean
        
        Private accessibilityField As DangerousGoodsAccessibilityType
        
        Private accessibilityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean paired with cargoAircraftOnlyFieldSpecified so that an explicit False can be
        ''' sent rather than dropped.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Options and Containers are arrays written as repeated elements; the nested single
        ''' objects that follow are written only when not Nothing.
        ''' </summary>
        Private optionsField() As HazardousCommodityOptionType
        
        Private packingOptionField As DangerousGoodsPackingOptionType
        
        Private packingOptionFieldSpecified As Boolean
        
        Private referenceIdField As String
        
        Private containersField() As DangerousGoodsContainer
        
        Private packagingField As HazardousCommodityPackagingDetail
        
        Private signatoryField As DangerousGoodsSignatory
        
        Private emergencyContactNumberField As String
        
        Private offerorField As String
        
        ''' <summary>
        ''' A Contact reference separate from the Signatory object; setting one does not populate
        ''' the other.
        ''' </summary>
        Private infectiousSubstanceResponsibleContactField As Contact
        
        Private additionalHandlingField As String
        
        Private radioactivityDetailField As RadioactivityDetail
        
        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set
                Me.regulationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False leaves Regulation off the wire even if it was assigned.
        ''' </summary>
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
        
        ''' <summary>
        ''' True is required for CargoAircraftOnly to appear at all, whether its value is True or
        ''' False.
        ''' </summary>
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
        ''' Each option value becomes its own repeated Options element inside DangerousGoodsDetail.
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
        
        ''' <summary>
        ''' Gates PackingOption in the same way as the other enum flags in this class.
        ''' </summary>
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
        ''' Each container becomes a repeated Containers element; Nothing or an empty array sends
        ''' none.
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
    
End Namespace
