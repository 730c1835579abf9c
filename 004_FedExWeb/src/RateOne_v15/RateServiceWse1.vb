' Defines the data classes that XmlSerializer maps to and from the rate service's XML namespace: a
' rate reply with its notifications, per-service rate details, transaction and version data, and
' the package special-service request objects that hold signature, COD, dangerous goods, alcohol
' and priority-alert details. None of the classes contains logic beyond plain field-backed
' properties, apart from VersionId's constructor defaults. A reply flows from the serializer into
' RateReply, which holds Notifications, TransactionDetail, VersionId and RateReplyDetail objects.
' A request side builds PackageSpecialServicesRequested and fills the detail objects it points to.
' Every value-typed property that is optional in the XML has a matching Boolean "Specified"
' property, and the serializer reads or writes that value only when the flag is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateOne_v15
    
    ''' <summary>
    ''' XmlType places this type's elements in the rate service namespace, so the serializer writes
    ''' and expects qualified names. Serializable also allows runtime serialization of instances,
    ''' DebuggerStepThrough makes the debugger skip these accessor bodies, and
    ''' DesignerCategory("code") keeps the class in the code view. Every class below carries the
    ''' same attribute set, so a namespace change has to be made on each one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class SignatureOptionDetail
        
        ''' <summary>
        ''' An enum field can never be Nothing, so the element's presence is decided only by the
        ''' companion flag below and not by this value.
        ''' </summary>
        Private optionTypeField As SignatureOptionType
        
        ''' <summary>
        ''' Starts False, so a new instance writes no OptionType element even after OptionType is
        ''' assigned. For example, setting OptionType alone and serializing gives an element that
        ''' contains only SignatureReleaseNumber, if that is set.
        ''' </summary>
        Private optionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type needs no flag: when it is Nothing the serializer leaves the element
        ''' out, and when the reply lacks it the field stays Nothing.
        ''' </summary>
        Private signatureReleaseNumberField As String
        
        '''<remarks/>
        Public Property OptionType() As SignatureOptionType
            Get
                Return Me.optionTypeField
            End Get
            Set
                ' The setter does not touch OptionTypeSpecified, so a caller must set both the
                ' value and the flag for the value to be sent.
                Me.optionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OptionTypeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. On deserialization XmlSerializer sets
                ' it True when an OptionType element was present, so read the flag before trusting
                ' OptionType.
                Return Me.optionTypeFieldSpecified
            End Get
            Set
                Me.optionTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureReleaseNumber() As String
            Get
                Return Me.signatureReleaseNumberField
            End Get
            Set
                Me.signatureReleaseNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Notification
        
        ''' <summary>
        ''' Without the flag below, an absent Severity element would be indistinguishable from the
        ''' enum's first member, which is the default an unset field holds.
        ''' </summary>
        Private severityField As NotificationSeverityType
        
        ''' <summary>
        ''' True only when a Severity element was read or the caller opted in. When it is False,
        ''' Severity holds the enum default whatever the server meant.
        ''' </summary>
        Private severityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Source, Code, Message and LocalizedMessage are plain strings, so each one is Nothing
        ''' when its element was absent from the notification.
        ''' </summary>
        Private sourceField As String
        
        Private codeField As String
        
        Private messageField As String
        
        Private localizedMessageField As String
        
        ''' <summary>
        ''' Flat array: XmlElement("MessageParameters") makes each entry a repeated sibling element
        ''' with no wrapper. When the notification carries none, the field stays Nothing rather than
        ''' an empty array, so callers must check for Nothing before looping.
        ''' </summary>
        Private messageParametersField() As NotificationParameter
        
        '''<remarks/>
        Public Property Severity() As NotificationSeverityType
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SeveritySpecified() As Boolean
            Get
                Return Me.severityFieldSpecified
            End Get
            Set
                Me.severityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LocalizedMessage() As String
            Get
                Return Me.localizedMessageField
            End Get
            Set
                Me.localizedMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MessageParameters")>  _
        Public Property MessageParameters() As NotificationParameter()
            Get
                ' Returns the array itself and not a copy, so changing its elements changes this
                ' notification's state.
                Return Me.messageParametersField
            End Get
            Set
                Me.messageParametersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class NotificationParameter
        
        ''' <summary>
        ''' Id and Value together form one name/value pair inside a notification's MessageParameters
        ''' list. Both are Nothing when their elements are missing.
        ''' </summary>
        Private idField As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RateReplyDetail
        
        ''' <summary>
        ''' ServiceType and PackagingType are enums gated by their Specified flags. A reply detail
        ''' that omits them reads back as the enum default with the flag False.
        ''' </summary>
        Private serviceTypeField As ServiceType
        
        ''' <summary>
        ''' Check this before grouping or filtering reply details by service. Otherwise details that
        ''' have no service element all appear to share the enum's first value.
        ''' </summary>
        Private serviceTypeFieldSpecified As Boolean
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Repeated AppliedOptions elements are collected into this array in document order. When
        ''' none are present it stays Nothing.
        ''' </summary>
        Private appliedOptionsField() As ServiceOptionType
        
        ''' <summary>
        ''' A single nested object, not an array. It is Nothing when the reply has no
        ''' AppliedSubOptions element.
        ''' </summary>
        Private appliedSubOptionsField As ServiceSubOptionDetail
        
        Private deliveryStationField As String
        
        ''' <summary>
        ''' Like the other enums here, DeliveryDayOfWeek is meaningful only while
        ''' DeliveryDayOfWeekSpecified is True.
        ''' </summary>
        Private deliveryDayOfWeekField As DayOfWeekType
        
        Private deliveryDayOfWeekFieldSpecified As Boolean
        
        ''' <summary>
        ''' A DateTime is a value type whose default is DateTime.MinValue. Without the flag at the
        ''' next field, an absent timestamp would read as that minimum date and not as "no delivery
        ''' time given".
        ''' </summary>
        Private deliveryTimestampField As System.DateTime
        
        ''' <summary>
        ''' When writing, XmlSerializer emits DeliveryTimestamp as an xs:dateTime only if this is
        ''' True. The time zone offset it writes depends on the value's DateTimeKind.
        ''' </summary>
        Private deliveryTimestampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each CommitDetails element becomes one entry. The array order follows the order of the
        ''' elements in the reply.
        ''' </summary>
        Private commitDetailsField() As CommitDetail
        
        Private destinationAirportIdField As String
        
        ''' <summary>
        ''' With its flag this Boolean has three states: absent (flag False), False, or True. A bare
        ''' False here does not mean the element said false unless
        ''' IneligibleForMoneyBackGuaranteeSpecified is True.
        ''' </summary>
        Private ineligibleForMoneyBackGuaranteeField As Boolean
        
        Private ineligibleForMoneyBackGuaranteeFieldSpecified As Boolean
        
        Private originServiceAreaField As String
        
        Private destinationServiceAreaField As String
        
        ''' <summary>
        ''' TransitTime and MaximumTransitTime are independent optional enums. Either can be present
        ''' without the other, so check each one's flag separately.
        ''' </summary>
        Private transitTimeField As TransitTimeType
        
        Private transitTimeFieldSpecified As Boolean
        
        Private maximumTransitTimeField As TransitTimeType
        
        Private maximumTransitTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a per-detail signature option enum, separate from the SignatureOptionDetail
        ''' class that request packages use.
        ''' </summary>
        Private signatureOptionField As SignatureOptionType
        
        Private signatureOptionFieldSpecified As Boolean
        
        ''' <summary>
        ''' ActualRateType names which entry of the rated shipment details applies. It is usable
        ''' only while ActualRateTypeSpecified is True.
        ''' </summary>
        Private actualRateTypeField As ReturnedRateType
        
        Private actualRateTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' One RatedShipmentDetail per RatedShipmentDetails element. A detail with no rating data
        ''' leaves this Nothing, so index into it only after a Nothing check.
        ''' </summary>
        Private ratedShipmentDetailsField() As RatedShipmentDetail
        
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
        <System.Xml.Serialization.XmlElementAttribute("AppliedOptions")>  _
        Public Property AppliedOptions() As ServiceOptionType()
            Get
                Return Me.appliedOptionsField
            End Get
            Set
                Me.appliedOptionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AppliedSubOptions() As ServiceSubOptionDetail
            Get
                Return Me.appliedSubOptionsField
            End Get
            Set
                Me.appliedSubOptionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryStation() As String
            Get
                Return Me.deliveryStationField
            End Get
            Set
                Me.deliveryStationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryDayOfWeek() As DayOfWeekType
            Get
                Return Me.deliveryDayOfWeekField
            End Get
            Set
                Me.deliveryDayOfWeekField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDayOfWeekSpecified() As Boolean
            Get
                Return Me.deliveryDayOfWeekFieldSpecified
            End Get
            Set
                Me.deliveryDayOfWeekFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryTimestamp() As System.DateTime
            Get
                Return Me.deliveryTimestampField
            End Get
            Set
                Me.deliveryTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryTimestampSpecified() As Boolean
            Get
                Return Me.deliveryTimestampFieldSpecified
            End Get
            Set
                Me.deliveryTimestampFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CommitDetails")>  _
        Public Property CommitDetails() As CommitDetail()
            Get
                Return Me.commitDetailsField
            End Get
            Set
                Me.commitDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationAirportId() As String
            Get
                Return Me.destinationAirportIdField
            End Get
            Set
                Me.destinationAirportIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IneligibleForMoneyBackGuarantee() As Boolean
            Get
                ' The getter returns the raw Boolean. Pair it with
                ' IneligibleForMoneyBackGuaranteeSpecified to tell an explicit false from a
                ' missing element.
                Return Me.ineligibleForMoneyBackGuaranteeField
            End Get
            Set
                Me.ineligibleForMoneyBackGuaranteeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IneligibleForMoneyBackGuaranteeSpecified() As Boolean
            Get
                Return Me.ineligibleForMoneyBackGuaranteeFieldSpecified
            End Get
            Set
                Me.ineligibleForMoneyBackGuaranteeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginServiceArea() As String
            Get
                Return Me.originServiceAreaField
            End Get
            Set
                Me.originServiceAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationServiceArea() As String
            Get
                Return Me.destinationServiceAreaField
            End Get
            Set
                Me.destinationServiceAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransitTime() As TransitTimeType
            Get
                Return Me.transitTimeField
            End Get
            Set
                Me.transitTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransitTimeSpecified() As Boolean
            Get
                Return Me.transitTimeFieldSpecified
            End Get
            Set
                Me.transitTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaximumTransitTime() As TransitTimeType
            Get
                Return Me.maximumTransitTimeField
            End Get
            Set
                Me.maximumTransitTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MaximumTransitTimeSpecified() As Boolean
            Get
                Return Me.maximumTransitTimeFieldSpecified
            End Get
            Set
                Me.maximumTransitTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureOption() As SignatureOptionType
            Get
                Return Me.signatureOptionField
            End Get
            Set
                Me.signatureOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SignatureOptionSpecified() As Boolean
            Get
                Return Me.signatureOptionFieldSpecified
            End Get
            Set
                Me.signatureOptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActualRateType() As ReturnedRateType
            Get
                Return Me.actualRateTypeField
            End Get
            Set
                Me.actualRateTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActualRateTypeSpecified() As Boolean
            Get
                Return Me.actualRateTypeFieldSpecified
            End Get
            Set
                Me.actualRateTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RateReply
        
        ''' <summary>
        ''' No Specified companion exists for this enum, so it is always written when serializing.
        ''' When reading, a reply without the element leaves it at the enum's first member.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Flat list of Notification elements. When the reply has none it is Nothing, so a caller
        ''' that scans for errors must handle Nothing before looping.
        ''' </summary>
        Private notificationsField() As Notification
        
        ''' <summary>
        ''' Echoes the transaction data. It is Nothing when the reply omits TransactionDetail.
        ''' </summary>
        Private transactionDetailField As TransactionDetail
        
        ''' <summary>
        ''' When XmlSerializer builds a reply it first runs VersionId's constructor and then
        ''' overwrites the defaults with whatever Version elements are present.
        ''' </summary>
        Private versionField As VersionId
        
        ''' <summary>
        ''' Holds one entry per RateReplyDetails element, and this is where callers read per-service
        ''' results. It is Nothing when the reply returns no details.
        ''' </summary>
        Private rateReplyDetailsField() As RateReplyDetail
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                ' Assigning a severity here only affects what is written, because no Specified
                ' flag suppresses it.
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class TransactionDetail
        
        ''' <summary>
        ''' A free-form string carried in TransactionDetail. It is Nothing unless set or read back
        ''' from the reply.
        ''' </summary>
        Private customerTransactionIdField As String
        
        ''' <summary>
        ''' A nested Localization object, omitted from the XML entirely while it is Nothing.
        ''' </summary>
        Private localizationField As Localization
        
        '''<remarks/>
        Public Property CustomerTransactionId() As String
            Get
                Return Me.customerTransactionIdField
            End Get
            Set
                Me.customerTransactionIdField = value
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Localization
        
        ''' <summary>
        ''' LanguageCode and LocaleCode are independent strings. Either may be Nothing, and the
        ''' serializer writes only the ones that are set.
        ''' </summary>
        Private languageCodeField As String
        
        Private localeCodeField As String
        
        '''<remarks/>
        Public Property LanguageCode() As String
            Get
                Return Me.languageCodeField
            End Get
            Set
                Me.languageCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LocaleCode() As String
            Get
                Return Me.localeCodeField
            End Get
            Set
                Me.localeCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class VersionId
        
        ''' <summary>
        ''' A String field, so an explicit Nothing assignment drops the ServiceId element. The
        ''' constructor gives it "crs", so a new instance does write it.
        ''' </summary>
        Private serviceIdField As String
        
        ''' <summary>
        ''' Major, Intermediate and Minor are plain Integers with no Specified flags, so all three
        ''' are written on every serialization.
        ''' </summary>
        Private majorField As Integer
        
        Private intermediateField As Integer
        
        Private minorField As Integer
        
        ''' <summary>
        ''' XmlSerializer requires a public parameterless constructor. It calls this one before
        ''' reading, so any Version element missing from incoming XML keeps the value set here.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' With these defaults a new VersionId serializes as ServiceId "crs", Major 18,
            ' Intermediate 0 and Minor 0 without the caller setting anything.
            Me.serviceIdField = "crs"
            ' If the request must name a different version, the caller has to overwrite all four
            ' values, because partial changes leave the remaining defaults in place.
            Me.majorField = 18
            Me.intermediateField = 0
            Me.minorField = 0
        End Sub
        
        '''<remarks/>
        Public Property ServiceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set
                Me.serviceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Major() As Integer
            Get
                Return Me.majorField
            End Get
            Set
                Me.majorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Intermediate() As Integer
            Get
                Return Me.intermediateField
            End Get
            Set
                Me.intermediateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Minor() As Integer
            Get
                Return Me.minorField
            End Get
            Set
                Me.minorField = value
            End Set
        End Property
    End Class
    
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ContentRecord
        
        ''' <summary>
        ''' PartNumber, ItemNumber and Description are plain strings. Each one is omitted when it is
        ''' Nothing.
        ''' </summary>
        Private partNumberField As String
        
        Private itemNumberField As String
        
        ''' <summary>
        ''' Kept as a String even though its XML type is an integer, so arithmetic needs an explicit
        ''' parse. For example, "12" must go through Integer.Parse or a similar call before it can
        ''' be added.
        ''' </summary>
        Private receivedQuantityField As String
        
        Private descriptionField As String
        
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
        Public Property ItemNumber() As String
            Get
                Return Me.itemNumberField
            End Get
            Set
                Me.itemNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ReceivedQuantity() As String
            Get
                Return Me.receivedQuantityField
            End Get
            Set
                Me.receivedQuantityField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class AlcoholDetail
        
        ''' <summary>
        ''' This enum is the only member of AlcoholDetail. With RecipientTypeSpecified False the
        ''' object serializes as an element with no content.
        ''' </summary>
        Private recipientTypeField As AlcoholRecipientType
        
        ''' <summary>
        ''' Set this True together with RecipientType. Otherwise an AlcoholDetail attached to a
        ''' package carries no recipient type at all.
        ''' </summary>
        Private recipientTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RecipientType() As AlcoholRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set
                Me.recipientTypeField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class PriorityAlertDetail
        
        ''' <summary>
        ''' A flat array of enum values: each entry becomes its own EnhancementTypes element.
        ''' Nothing writes none.
        ''' </summary>
        Private enhancementTypesField() As PriorityAlertEnhancementType
        
        ''' <summary>
        ''' Each string becomes a separate Content element in array order. A Nothing entry inside
        ''' the array is not written as Content text.
        ''' </summary>
        Private contentField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EnhancementTypes")>  _
        Public Property EnhancementTypes() As PriorityAlertEnhancementType()
            Get
                Return Me.enhancementTypesField
            End Get
            Set
                Me.enhancementTypesField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class PackageSpecialServicesRequested
        
        ''' <summary>
        ''' The list of requested special service types. Each entry is a separate
        ''' SpecialServiceTypes element, and the matching detail objects below carry the data for
        ''' those services.
        ''' </summary>
        Private specialServiceTypesField() As PackageSpecialServiceType
        
        ''' <summary>
        ''' Each detail reference below is written only when it is not Nothing, so a service listed
        ''' in SpecialServiceTypes without its detail object is sent with no detail data.
        ''' </summary>
        Private codDetailField As CodDetail
        
        Private dangerousGoodsDetailField As DangerousGoodsDetail
        
        ''' <summary>
        ''' A Weight object from elsewhere in this namespace. It is Nothing unless dry ice data is
        ''' being sent.
        ''' </summary>
        Private dryIceWeightField As Weight
        
        ''' <summary>
        ''' Reuses the SignatureOptionDetail class above, so its OptionType reaches the XML only
        ''' when OptionTypeSpecified is True.
        ''' </summary>
        Private signatureOptionDetailField As SignatureOptionDetail
        
        ''' <summary>
        ''' PriorityAlertDetail and AlcoholDetail here are independent optional objects, and any
        ''' combination of them may be set.
        ''' </summary>
        Private priorityAlertDetailField As PriorityAlertDetail
        
        Private alcoholDetailField As AlcoholDetail
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As PackageSpecialServiceType()
            Get
                ' Returns the live array, so editing its entries after assignment changes what is
                ' serialized.
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set
                Me.codDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DangerousGoodsDetail() As DangerousGoodsDetail
            Get
                Return Me.dangerousGoodsDetailField
            End Get
            Set
                Me.dangerousGoodsDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DryIceWeight() As Weight
            Get
                Return Me.dryIceWeightField
            End Get
            Set
                Me.dryIceWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureOptionDetail() As SignatureOptionDetail
            Get
                Return Me.signatureOptionDetailField
            End Get
            Set
                Me.signatureOptionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriorityAlertDetail() As PriorityAlertDetail
            Get
                Return Me.priorityAlertDetailField
            End Get
            Set
                Me.priorityAlertDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AlcoholDetail() As AlcoholDetail
            Get
                Return Me.alcoholDetailField
            End Get
            Set
                Me.alcoholDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CodDetail
        
        ''' <summary>
        ''' A Money object for the amount to collect. It is Nothing unless assigned, and then no
        ''' CodCollectionAmount element is written.
        ''' </summary>
        Private codCollectionAmountField As Money
        
        ''' <summary>
        ''' A nested object whose three enums each have their own Specified flag, so creating it
        ''' without setting flags yields an empty element.
        ''' </summary>
        Private addTransportationChargesDetailField As CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' Use CollectionTypeSpecified to decide whether CollectionType reaches the XML. Its
        ''' default False means the enum value is dropped.
        ''' </summary>
        Private collectionTypeField As CodCollectionType
        
        ''' <summary>
        ''' False by default. When reading, it is True only if a CollectionType element was present.
        ''' </summary>
        Private collectionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Party with its own account number, TINs, contact and address. Any of these left
        ''' Nothing is omitted.
        ''' </summary>
        Private codRecipientField As Party
        
        ''' <summary>
        ''' A ContactAndAddress object, written only when it is not Nothing.
        ''' </summary>
        Private financialInstitutionContactAndAddressField As ContactAndAddress
        
        ''' <summary>
        ''' A plain string. Nothing means the RemitToName element is omitted.
        ''' </summary>
        Private remitToNameField As String
        
        ''' <summary>
        ''' Like CollectionType, this enum is paired with a flag and is ignored by the serializer
        ''' while that flag is False.
        ''' </summary>
        Private referenceIndicatorField As CodReturnReferenceIndicatorType
        
        Private referenceIndicatorFieldSpecified As Boolean
        
        ''' <summary>
        ''' A TrackingId object for the return. It is Nothing unless assigned or read back.
        ''' </summary>
        Private returnTrackingIdField As TrackingId
        
        '''<remarks/>
        Public Property CodCollectionAmount() As Money
            Get
                Return Me.codCollectionAmountField
            End Get
            Set
                Me.codCollectionAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddTransportationChargesDetail() As CodAddTransportationChargesDetail
            Get
                Return Me.addTransportationChargesDetailField
            End Get
            Set
                Me.addTransportationChargesDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CollectionType() As CodCollectionType
            Get
                Return Me.collectionTypeField
            End Get
            Set
                Me.collectionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CollectionTypeSpecified() As Boolean
            Get
                Return Me.collectionTypeFieldSpecified
            End Get
            Set
                Me.collectionTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodRecipient() As Party
            Get
                Return Me.codRecipientField
            End Get
            Set
                Me.codRecipientField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FinancialInstitutionContactAndAddress() As ContactAndAddress
            Get
                Return Me.financialInstitutionContactAndAddressField
            End Get
            Set
                Me.financialInstitutionContactAndAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RemitToName() As String
            Get
                Return Me.remitToNameField
            End Get
            Set
                Me.remitToNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferenceIndicator() As CodReturnReferenceIndicatorType
            Get
                Return Me.referenceIndicatorField
            End Get
            Set
                Me.referenceIndicatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceIndicatorSpecified() As Boolean
            Get
                Return Me.referenceIndicatorFieldSpecified
            End Get
            Set
                Me.referenceIndicatorFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnTrackingId() As TrackingId
            Get
                Return Me.returnTrackingIdField
            End Get
            Set
                Me.returnTrackingIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' All three enums in this class follow the same value-plus-flag pair. Only those whose
        ''' flags are True appear inside AddTransportationChargesDetail.
        ''' </summary>
        Private rateTypeBasisField As RateTypeBasisType
        
        ''' <summary>
        ''' For example, setting RateTypeBasis and RateTypeBasisSpecified but leaving the other two
        ''' flags False writes only the RateTypeBasis element.
        ''' </summary>
        Private rateTypeBasisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Separate from RateTypeBasis: setting ChargeBasis has no effect on the XML unless
        ''' ChargeBasisSpecified is also set.
        ''' </summary>
        Private chargeBasisField As CodAddTransportationChargeBasisType
        
        Private chargeBasisFieldSpecified As Boolean
        
        ''' <summary>
        ''' The third enum in the group. Its flag at the next field starts False like the others.
        ''' </summary>
        Private chargeBasisLevelField As ChargeBasisLevelType
        
        Private chargeBasisLevelFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set
                Me.rateTypeBasisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChargeBasis() As CodAddTransportationChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set
                Me.chargeBasisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisSpecified() As Boolean
            Get
                Return Me.chargeBasisFieldSpecified
            End Get
            Set
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChargeBasisLevel() As ChargeBasisLevelType
            Get
                Return Me.chargeBasisLevelField
            End Get
            Set
                Me.chargeBasisLevelField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Party
        
        ''' <summary>
        ''' A plain string that is omitted when Nothing. A Party may carry only contact or address
        ''' data without an account.
        ''' </summary>
        Private accountNumberField As String
        
        ''' <summary>
        ''' Taxpayer identifications as repeated Tins elements. Nothing writes none, and a reply
        ''' without them leaves the array Nothing.
        ''' </summary>
        Private tinsField() As TaxpayerIdentification
        
        ''' <summary>
        ''' Contact and Address are nested objects written only when not Nothing.
        ''' </summary>
        Private contactField As Contact
        
        Private addressField As Address
        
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
        <System.Xml.Serialization.XmlElementAttribute("Tins")>  _
        Public Property Tins() As TaxpayerIdentification()
            Get
                Return Me.tinsField
            End Get
            Set
                Me.tinsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class TaxpayerIdentification
        
        ''' <summary>
        ''' TinType is an enum that follows the value-plus-flag rule, so a TaxpayerIdentification
        ''' without TinTypeSpecified sends only its strings and dates.
        ''' </summary>
        Private tinTypeField As TinType
        
        Private tinTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Number and Usage are strings, each omitted when Nothing.
        ''' </summary>
        Private numberField As String
        
        Private usageField As String
        
        ''' <summary>
        ''' A DateTime defaults to DateTime.MinValue. Rely on EffectiveDateSpecified, not on the
        ''' value, to know whether a date was supplied.
        ''' </summary>
        Private effectiveDateField As System.DateTime
        
        ''' <summary>
        ''' Must be set True for EffectiveDate to be written. When reading, it is True only if the
        ''' element was present.
        ''' </summary>
        Private effectiveDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of EffectiveDate: either date may be present alone. No check here requires
        ''' ExpirationDate to be later than EffectiveDate.
        ''' </summary>
        Private expirationDateField As System.DateTime
        
        ''' <summary>
        ''' Defaults to False, so ExpirationDate is written only after the caller opts in.
        ''' </summary>
        Private expirationDateFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property TinType() As TinType
            Get
                Return Me.tinTypeField
            End Get
            Set
                Me.tinTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TinTypeSpecified() As Boolean
            Get
                Return Me.tinTypeFieldSpecified
            End Get
            Set
                Me.tinTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Usage() As String
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EffectiveDate() As System.DateTime
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExpirationDate() As System.DateTime
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DangerousGoodsDetail
        
        ''' <summary>
        ''' The first of four value-typed members in this class (Regulation, Accessibility,
        ''' CargoAircraftOnly, PackingOption). Each has a Specified flag and is omitted unless that
        ''' flag is True.
        ''' </summary>
        Private regulationField As HazardousCommodityRegulationType
        
        ''' <summary>
        ''' Set this True when assigning Regulation. Otherwise the regulation is not sent even
        ''' though the property holds a value.
        ''' </summary>
        Private regulationFieldSpecified As Boolean
        
        ''' <summary>
        ''' This enum follows the same rule: Accessibility counts only while AccessibilitySpecified
        ''' is True.
        ''' </summary>
        Private accessibilityField As DangerousGoodsAccessibilityType
        
        Private accessibilityFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean with a flag, which gives three states. A False value with
        ''' CargoAircraftOnlySpecified True sends an explicit false, while a False flag sends no
        ''' element.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Repeated Options elements, one per array entry. Nothing writes none.
        ''' </summary>
        Private optionsField() As HazardousCommodityOptionType
        
        ''' <summary>
        ''' PackingOption is an enum that is written only when PackingOptionSpecified is True.
        ''' </summary>
        Private packingOptionField As DangerousGoodsPackingOptionType
        
        Private packingOptionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference strings and nested objects in the rest of this class are omitted individually
        ''' whenever they are Nothing, so callers fill only the parts that apply.
        ''' </summary>
        Private referenceIdField As String
        
        ''' <summary>
        ''' Each DangerousGoodsContainer becomes a separate Containers element, in array order.
        ''' </summary>
        Private containersField() As DangerousGoodsContainer
        
        ''' <summary>
        ''' A single packaging detail object. It is Nothing unless assigned.
        ''' </summary>
        Private packagingField As HazardousCommodityPackagingDetail
        
        ''' <summary>
        ''' A signatory object, written only when it is set.
        ''' </summary>
        Private signatoryField As DangerousGoodsSignatory
        
        ''' <summary>
        ''' EmergencyContactNumber, Offeror and AdditionalHandling are free-text strings with no
        ''' format checks in this class.
        ''' </summary>
        Private emergencyContactNumberField As String
        
        Private offerorField As String
        
        ''' <summary>
        ''' A Contact object distinct from the Signatory. It is Nothing unless assigned.
        ''' </summary>
        Private infectiousSubstanceResponsibleContactField As Contact
        
        Private additionalHandlingField As String
        
        ''' <summary>
        ''' The last member, so the serializer writes it after all the other members. Reordering the
        ''' members of this class can change the element order in the output.
        ''' </summary>
        Private radioactivityDetailField As RadioactivityDetail
        
        '''<remarks/>
        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set
                Me.regulationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegulationSpecified() As Boolean
            Get
                Return Me.regulationFieldSpecified
            End Get
            Set
                Me.regulationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Accessibility() As DangerousGoodsAccessibilityType
            Get
                Return Me.accessibilityField
            End Get
            Set
                Me.accessibilityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AccessibilitySpecified() As Boolean
            Get
                Return Me.accessibilityFieldSpecified
            End Get
            Set
                Me.accessibilityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                ' Assigning True here does not set CargoAircraftOnlySpecified, so the value stays
                ' unsent until the flag is set too.
                Me.cargoAircraftOnlyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Options")>  _
        Public Property Options() As HazardousCommodityOptionType()
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackingOption() As DangerousGoodsPackingOptionType
            Get
                Return Me.packingOptionField
            End Get
            Set
                Me.packingOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingOptionSpecified() As Boolean
            Get
                Return Me.packingOptionFieldSpecified
            End Get
            Set
                Me.packingOptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Containers")>  _
        Public Property Containers() As DangerousGoodsContainer()
            Get
                Return Me.containersField
            End Get
            Set
                ' Assigning Nothing clears every Containers element from the next serialization.
                Me.containersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Packaging() As HazardousCommodityPackagingDetail
            Get
                Return Me.packagingField
            End Get
            Set
                Me.packagingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Signatory() As DangerousGoodsSignatory
            Get
                Return Me.signatoryField
            End Get
            Set
                Me.signatoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmergencyContactNumber() As String
            Get
                Return Me.emergencyContactNumberField
            End Get
            Set
                Me.emergencyContactNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Offeror() As String
            Get
                Return Me.offerorField
            End Get
            Set
                Me.offerorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InfectiousSubstanceResponsibleContact() As Contact
            Get
                Return Me.infectiousSubstanceResponsibleContactField
            End Get
            Set
                Me.infectiousSubstanceResponsibleContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdditionalHandling() As String
            Get
                Return Me.additionalHandlingField
            End Get
            Set
                Me.additionalHandlingField = value
            End Set
        End Property
        
        '''<remarks/>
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
