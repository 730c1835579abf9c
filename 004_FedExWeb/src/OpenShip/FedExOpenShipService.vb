' Defines serializable data classes for shipment request options such as returns, pending
' shipments, export controls, freight and consolidation, each bound to one schema namespace
' through its XmlType attribute. Each class is a plain set of public properties over private
' backing fields with no logic, so XmlSerializer drives all behaviour: it reads and writes the
' properties, follows nested detail objects and arrays into their own classes, and applies the
' naming and data-type attributes placed on them. Optional value-typed members are paired with an
' XmlIgnore'd Specified Boolean that decides whether the element is written, and the serializer
' sets that flag when the element is read. Callers build the object graph from the top down, set
' each value together with its Specified flag, and pass the root object to the serializer.
Imports System
Imports System.Xml
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace OpenShip

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ReturnAssociationDetail
        Inherits Object

        ''' <summary>
        ''' Holds a tracking number and a ship date with no checks on either; a Nothing tracking
        ''' number makes the serializer omit that element, because a reference type needs no
        ''' Specified companion.
        ''' </summary>
        Private trackingNumberField As String

        ''' <summary>
        ''' Date is a value type and is never Nothing, so an unset field holds Date.MinValue; only
        ''' ShipDateSpecified decides whether the value reaches the XML.
        ''' </summary>
        Private shipDateField As Date

        Private shipDateFieldSpecified As Boolean

        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set(ByVal value As String)
                Me.trackingNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' The xs:date data type makes the serializer write only the calendar day, so a value
        ''' carrying a 14:30 time is sent as that day alone and reads back with a midnight time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ShipDate() As Date
            Get
                Return Me.shipDateField
            End Get
            Set(ByVal value As Date)
                Me.shipDateField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML. The serializer recognises the name
        ''' pattern instead: it writes ShipDate only while this is True and sets it to True when it
        ''' reads a ShipDate element. Assigning ShipDate alone leaves the flag unchanged.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class PendingShipmentDetail
        Inherits Object


        ''' <summary>
        ''' An enum field always holds some value, starting at its zero member, so Type cannot show
        ''' whether it was chosen; TypeSpecified carries that. If the flag is left False, Type is
        ''' dropped from the output even after a value has been assigned.
        ''' </summary>
        Private typeField As PendingShipmentType

        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' Expiration follows the same date-only rule as the other xs:date members: any time
        ''' portion is lost on output, and the value is sent only while ExpirationDateSpecified is
        ''' True.
        ''' </summary>
        Private expirationDateField As Date

        Private expirationDateFieldSpecified As Boolean

        ''' <summary>
        ''' A nested object: when Nothing, no EmailLabelDetail element is written, and when set, its
        ''' message and recipients are serialized inside this element.
        ''' </summary>
        Private emailLabelDetailField As EMailLabelDetail

        ''' <summary>
        ''' The three arrays below use two different XML layouts. The two option lists are wrapped
        ''' in a container element, while the document references are written flat as repeated
        ''' elements.
        ''' </summary>
        Private processingOptionsField() As PendingShipmentProcessingOptionType

        Private recommendedDocumentSpecificationField() As RecommendedDocumentType

        Private documentReferencesField() As UploadDocumentReferenceDetail

        Public Property Type() As PendingShipmentType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As PendingShipmentType)
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExpirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set(ByVal value As Date)
                Me.expirationDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExpirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.expirationDateFieldSpecified = value
            End Set
        End Property

        Public Property EmailLabelDetail() As EMailLabelDetail
            Get
                Return Me.emailLabelDetailField
            End Get
            Set(ByVal value As EMailLabelDetail)
                Me.emailLabelDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem wraps the list: the serializer writes one ProcessingOptions element with an
        ''' Options child for each entry, and IsNullable False means no nil placeholder is written
        ''' for an item. An empty array still produces the empty wrapper, whereas Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>  _
        Public Property ProcessingOptions() As PendingShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set(ByVal value As PendingShipmentProcessingOptionType())
                Me.processingOptionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same wrapped layout as ProcessingOptions, but each entry appears as a Types
        ''' child inside a RecommendedDocumentSpecification wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Types", IsNullable:=False)>  _
        Public Property RecommendedDocumentSpecification() As RecommendedDocumentType()
            Get
                Return Me.recommendedDocumentSpecificationField
            End Get
            Set(ByVal value As RecommendedDocumentType())
                Me.recommendedDocumentSpecificationField = value
            End Set
        End Property

        ''' <summary>
        ''' A named XmlElement on an array flattens it: each entry becomes its own
        ''' DocumentReferences sibling element with no wrapper. An empty array and Nothing therefore
        ''' both write nothing, and either one reads back as Nothing.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class EMailLabelDetail
        Inherits Object


        ''' <summary>
        ''' The message is free text, passed through unchanged; this class neither limits its length
        ''' nor validates its content.
        ''' </summary>
        Private messageField As String

        Private recipientsField() As EMailRecipient

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        ''' <summary>
        ''' Recipients are written as repeated Recipients elements directly under this element, one
        ''' per array entry, in array order. Each entry carries its own address, role, options and
        ''' localization.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class EMailRecipient
        Inherits Object


        ''' <summary>
        ''' The address is stored as given, with no format check here, and a Nothing address simply
        ''' leaves the element out.
        ''' </summary>
        Private emailAddressField As String

        ''' <summary>
        ''' Role uses the enum-plus-flag pattern, so the recipient's role is sent only while
        ''' RoleSpecified is True.
        ''' </summary>
        Private roleField As AccessorRoleType

        Private roleFieldSpecified As Boolean

        Private optionsRequestedField() As EmailOptionType

        Private localizationField As Localization

        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set(ByVal value As String)
                Me.emailAddressField = value
            End Set
        End Property

        Public Property Role() As AccessorRoleType
            Get
                Return Me.roleField
            End Get
            Set(ByVal value As AccessorRoleType)
                Me.roleField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer sets this flag to True whenever a Role element is read, so after
        ''' deserialization it tells whether the role was actually present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.roleFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The requested options are wrapped: one OptionsRequested element holding an Options child
        ''' per entry, matching the layout of the pending shipment option lists.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>  _
        Public Property OptionsRequested() As EmailOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set(ByVal value As EmailOptionType())
                Me.optionsRequestedField = value
            End Set
        End Property

        ''' <summary>
        ''' Localization is a nested object written under a Localization element only when it is not
        ''' Nothing.
        ''' </summary>
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(ByVal value As Localization)
                Me.localizationField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class InternationalControlledExportDetail
        Inherits Object

        ''' <summary>
        ''' Export details combine one optional enum with free-text codes and a license expiry date;
        ''' nothing here ties the text fields to the chosen Type, so every field that is set is
        ''' sent.
        ''' </summary>
        Private typeField As InternationalControlledExportType

        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' The trade zone code, entry number and license number below are plain strings sent
        ''' verbatim; an empty string is still written as an empty element, unlike Nothing.
        ''' </summary>
        Private foreignTradeZoneCodeField As String

        Private entryNumberField As String

        Private licenseOrPermitNumberField As String

        ''' <summary>
        ''' The expiry is an xs:date like the other dates here, so only its day part is written, and
        ''' only while LicenseOrPermitExpirationDateSpecified is True.
        ''' </summary>
        Private licenseOrPermitExpirationDateField As Date

        Private licenseOrPermitExpirationDateFieldSpecified As Boolean

        Public Property Type() As InternationalControlledExportType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As InternationalControlledExportType)
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        Public Property ForeignTradeZoneCode() As String
            Get
                Return Me.foreignTradeZoneCodeField
            End Get
            Set(ByVal value As String)
                Me.foreignTradeZoneCodeField = value
            End Set
        End Property

        Public Property EntryNumber() As String
            Get
                Return Me.entryNumberField
            End Get
            Set(ByVal value As String)
                Me.entryNumberField = value
            End Set
        End Property

        Public Property LicenseOrPermitNumber() As String
            Get
                Return Me.licenseOrPermitNumberField
            End Get
            Set(ByVal value As String)
                Me.licenseOrPermitNumberField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property LicenseOrPermitExpirationDate() As Date
            Get
                Return Me.licenseOrPermitExpirationDateField
            End Get
            Set(ByVal value As Date)
                Me.licenseOrPermitExpirationDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Leaving this flag False omits the expiry entirely, so a license number can be sent
        ''' without any date.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class InternationalTrafficInArmsRegulationsDetail
        Inherits Object

        ''' <summary>
        ''' The class has a single optional string; being a reference type, it needs no Specified
        ''' companion, because Nothing already means the element is absent.
        ''' </summary>
        Private licenseOrExemptionNumberField As String

        Public Property LicenseOrExemptionNumber() As String
            Get
                Return Me.licenseOrExemptionNumberField
            End Get
            Set(ByVal value As String)
                Me.licenseOrExemptionNumberField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class HomeDeliveryPremiumDetail
        Inherits Object

        ''' <summary>
        ''' The premium type, date and phone number are each independently optional; the two
        ''' value-typed members rely on their Specified flags, while the phone number is omitted
        ''' when Nothing.
        ''' </summary>
        Private homeDeliveryPremiumTypeField As HomeDeliveryPremiumType

        Private homeDeliveryPremiumTypeFieldSpecified As Boolean

        ''' <summary>
        ''' The backing field for the bracketed Date property holds Date.MinValue until it is
        ''' assigned.
        ''' </summary>
        Private dateField As Date

        Private dateFieldSpecified As Boolean

        Private phoneNumberField As String

        Public Property HomeDeliveryPremiumType() As HomeDeliveryPremiumType
            Get
                Return Me.homeDeliveryPremiumTypeField
            End Get
            Set(ByVal value As HomeDeliveryPremiumType)
                Me.homeDeliveryPremiumTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HomeDeliveryPremiumTypeSpecified() As Boolean
            Get
                Return Me.homeDeliveryPremiumTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.homeDeliveryPremiumTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The brackets are needed because Date is a Visual Basic keyword; the XML element is still
        ''' named Date, and the xs:date type drops any time of day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set(ByVal value As Date)
                Me.dateField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer looks for a member named after the property plus Specified, which is why
        ''' this flag is DateSpecified and not [Date]Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dateFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The phone number is kept as a string so that leading zeros and punctuation survive
        ''' untouched; no format is enforced.
        ''' </summary>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(ByVal value As String)
                Me.phoneNumberField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class FreightGuaranteeDetail
        Inherits Object

        ''' <summary>
        ''' Holds a guarantee type and a date, each gated by its own flag; for example, setting
        ''' TypeSpecified but not DateSpecified sends only the type.
        ''' </summary>
        Private typeField As FreightGuaranteeType

        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' Starts at Date.MinValue; if DateSpecified is wrongly set to True without assigning the
        ''' date, that minimum day is what gets written.
        ''' </summary>
        Private dateField As Date

        Private dateFieldSpecified As Boolean

        Public Property Type() As FreightGuaranteeType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As FreightGuaranteeType)
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a day only; the bracketed name again works around the Date keyword while
        ''' keeping Date as the element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set(ByVal value As Date)
                Me.dateField = value
            End Set
        End Property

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class EtdDetail
        Inherits Object


        ''' <summary>
        ''' Holds only two flattened arrays; an instance whose arrays are both Nothing serializes as
        ''' an empty element.
        ''' </summary>
        Private requestedDocumentCopiesField() As RequestedShippingDocumentType

        Private documentReferencesField() As UploadDocumentReferenceDetail

        ''' <summary>
        ''' Each requested copy becomes a separate RequestedDocumentCopies element, so listing one
        ''' document type twice writes two elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RequestedDocumentCopies")>  _
        Public Property RequestedDocumentCopies() As RequestedShippingDocumentType()
            Get
                Return Me.requestedDocumentCopiesField
            End Get
            Set(ByVal value As RequestedShippingDocumentType())
                Me.requestedDocumentCopiesField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same flat DocumentReferences layout as the pending shipment detail, so both
        ''' classes produce identical element shapes for their references.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class CustomDeliveryWindowDetail
        Inherits Object


        ''' <summary>
        ''' A window can be expressed by a time, a range and a date, each independently optional;
        ''' the class does not check which combination fits Type, so every member that is set is
        ''' sent together.
        ''' </summary>
        Private typeField As CustomDeliveryWindowType

        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' RequestTime and RequestDate are separate Date fields because each serializes only part
        ''' of a Date value; one combined value could not be written as both.
        ''' </summary>
        Private requestTimeField As Date

        Private requestTimeFieldSpecified As Boolean

        Private requestRangeField As DateRange

        Private requestDateField As Date

        Private requestDateFieldSpecified As Boolean

        Public Property Type() As CustomDeliveryWindowType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As CustomDeliveryWindowType)
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The xs:time data type makes the serializer write only the time of day, so a value at
        ''' 09:15 on any day is written as 09:15 and its day portion is ignored on output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property RequestTime() As Date
            Get
                Return Me.requestTimeField
            End Get
            Set(ByVal value As Date)
                Me.requestTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Without this flag set to True, RequestTime is never written, even after a time has been
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTimeSpecified() As Boolean
            Get
                Return Me.requestTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.requestTimeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The range is a nested object written only when not Nothing, so it needs no flag.
        ''' </summary>
        Public Property RequestRange() As DateRange
            Get
                Return Me.requestRangeField
            End Get
            Set(ByVal value As DateRange)
                Me.requestRangeField = value
            End Set
        End Property

        ''' <summary>
        ''' The request date keeps only the calendar day, the complement of RequestTime above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property RequestDate() As Date
            Get
                Return Me.requestDateField
            End Get
            Set(ByVal value As Date)
                Me.requestDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestDateSpecified() As Boolean
            Get
                Return Me.requestDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.requestDateFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ExpressFreightDetail
        Inherits Object

        ''' <summary>
        ''' A Boolean with a Specified companion separates an explicit False from not stating
        ''' anything: False with PackingListEnclosedSpecified True writes false, while leaving the
        ''' flag False omits the element.
        ''' </summary>
        Private packingListEnclosedField As Boolean

        Private packingListEnclosedFieldSpecified As Boolean

        Private shippersLoadAndCountField As String

        Private bookingConfirmationNumberField As String

        Public Property PackingListEnclosed() As Boolean
            Get
                Return Me.packingListEnclosedField
            End Get
            Set(ByVal value As Boolean)
                Me.packingListEnclosedField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingListEnclosedSpecified() As Boolean
            Get
                Return Me.packingListEnclosedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.packingListEnclosedFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XSD positiveInteger maps to String here, so integer text of any length fits without
        ''' numeric overflow. This class does not check the digits, however: a value of "0" breaks
        ''' the positive rule yet is stored and passed on as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ShippersLoadAndCount() As String
            Get
                Return Me.shippersLoadAndCountField
            End Get
            Set(ByVal value As String)
                Me.shippersLoadAndCountField = value
            End Set
        End Property

        ''' <summary>
        ''' The booking confirmation number is plain text, omitted when Nothing.
        ''' </summary>
        Public Property BookingConfirmationNumber() As String
            Get
                Return Me.bookingConfirmationNumberField
            End Get
            Set(ByVal value As String)
                Me.bookingConfirmationNumberField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class FreightShipmentDetail
        Inherits Object

        ''' <summary>
        ''' The largest class here. The serializer emits its members in the order the properties are
        ''' declared, so reordering them changes the element order in the XML, which a schema
        ''' sequence may reject.
        ''' </summary>
        Private fedExFreightAccountNumberField As String

        ''' <summary>
        ''' Nested billing contact and address, serialized only when it is not Nothing.
        ''' </summary>
        Private fedExFreightBillingContactAndAddressField As ContactAndAddress

        Private alternateBillingField As Party

        ''' <summary>
        ''' Printed references are flattened into repeated PrintedReferences elements, each with its
        ''' own type and value.
        ''' </summary>
        Private printedReferencesField() As PrintedReference

        ''' <summary>
        ''' Role shares its enum type with FreightSpecialServicePayment.PaymentType, so both draw
        ''' from the same set of role values.
        ''' </summary>
        Private roleField As FreightShipmentRoleType

        Private roleFieldSpecified As Boolean

        ''' <summary>
        ''' The collect terms are an optional enum, written only while CollectTermsTypeSpecified is
        ''' True.
        ''' </summary>
        Private collectTermsTypeField As FreightCollectTermsType

        Private collectTermsTypeFieldSpecified As Boolean

        ''' <summary>
        ''' The declared value is given per unit, as a Money object, with the unit kind named in
        ''' DeclaredValueUnits as free text; the class computes no total from them.
        ''' </summary>
        Private declaredValuePerUnitField As Money

        Private declaredValueUnitsField As String

        Private liabilityCoverageDetailField As LiabilityCoverageDetail

        ''' <summary>
        ''' Each coupon string becomes its own Coupons element; three coupons produce three sibling
        ''' elements, in array order.
        ''' </summary>
        Private couponsField() As String

        ''' <summary>
        ''' A nonNegativeInteger held as text, so "0" is acceptable here, unlike the positiveInteger
        ''' fields; the count is not checked against LineItems.
        ''' </summary>
        Private totalHandlingUnitsField As String

        ''' <summary>
        ''' The discount is a Decimal, so 0 is a real value: 0 with ClientDiscountPercentSpecified
        ''' True writes 0, while leaving the flag False omits the element. The class applies no
        ''' range limit, so 12.5 and 150 are stored alike.
        ''' </summary>
        Private clientDiscountPercentField As Decimal

        Private clientDiscountPercentFieldSpecified As Boolean

        ''' <summary>
        ''' Pallet weight and shipment dimensions are nested objects, each written only when
        ''' assigned.
        ''' </summary>
        Private palletWeightField As Weight

        Private shipmentDimensionsField As Dimensions

        ''' <summary>
        ''' The comment is free text sent verbatim.
        ''' </summary>
        Private commentField As String

        ''' <summary>
        ''' Each payment entry names a special service and which role pays for it, written as
        ''' repeated SpecialServicePayments elements.
        ''' </summary>
        Private specialServicePaymentsField() As FreightSpecialServicePayment

        ''' <summary>
        ''' The two hazardous-materials strings are independent of the HazardousMaterials option on
        ''' each line item; nothing here keeps them consistent.
        ''' </summary>
        Private hazardousMaterialsEmergencyContactNumberField As String

        Private hazardousMaterialsOfferorField As String

        ''' <summary>
        ''' Line items are flattened into repeated LineItems elements, one per array entry, in array
        ''' order.
        ''' </summary>
        Private lineItemsField() As FreightShipmentLineItem

        Public Property FedExFreightAccountNumber() As String
            Get
                Return Me.fedExFreightAccountNumberField
            End Get
            Set(ByVal value As String)
                Me.fedExFreightAccountNumberField = value
            End Set
        End Property

        Public Property FedExFreightBillingContactAndAddress() As ContactAndAddress
            Get
                Return Me.fedExFreightBillingContactAndAddressField
            End Get
            Set(ByVal value As ContactAndAddress)
                Me.fedExFreightBillingContactAndAddressField = value
            End Set
        End Property

        Public Property AlternateBilling() As Party
            Get
                Return Me.alternateBillingField
            End Get
            Set(ByVal value As Party)
                Me.alternateBillingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PrintedReferences")>  _
        Public Property PrintedReferences() As PrintedReference()
            Get
                Return Me.printedReferencesField
            End Get
            Set(ByVal value As PrintedReference())
                Me.printedReferencesField = value
            End Set
        End Property

        Public Property Role() As FreightShipmentRoleType
            Get
                Return Me.roleField
            End Get
            Set(ByVal value As FreightShipmentRoleType)
                Me.roleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.roleFieldSpecified = value
            End Set
        End Property

        Public Property CollectTermsType() As FreightCollectTermsType
            Get
                Return Me.collectTermsTypeField
            End Get
            Set(ByVal value As FreightCollectTermsType)
                Me.collectTermsTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CollectTermsTypeSpecified() As Boolean
            Get
                Return Me.collectTermsTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.collectTermsTypeFieldSpecified = value
            End Set
        End Property

        Public Property DeclaredValuePerUnit() As Money
            Get
                Return Me.declaredValuePerUnitField
            End Get
            Set(ByVal value As Money)
                Me.declaredValuePerUnitField = value
            End Set
        End Property

        Public Property DeclaredValueUnits() As String
            Get
                Return Me.declaredValueUnitsField
            End Get
            Set(ByVal value As String)
                Me.declaredValueUnitsField = value
            End Set
        End Property

        Public Property LiabilityCoverageDetail() As LiabilityCoverageDetail
            Get
                Return Me.liabilityCoverageDetailField
            End Get
            Set(ByVal value As LiabilityCoverageDetail)
                Me.liabilityCoverageDetailField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Coupons")>  _
        Public Property Coupons() As String()
            Get
                Return Me.couponsField
            End Get
            Set(ByVal value As String())
                Me.couponsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalHandlingUnits() As String
            Get
                Return Me.totalHandlingUnitsField
            End Get
            Set(ByVal value As String)
                Me.totalHandlingUnitsField = value
            End Set
        End Property

        Public Property ClientDiscountPercent() As Decimal
            Get
                Return Me.clientDiscountPercentField
            End Get
            Set(ByVal value As Decimal)
                Me.clientDiscountPercentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClientDiscountPercentSpecified() As Boolean
            Get
                Return Me.clientDiscountPercentFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.clientDiscountPercentFieldSpecified = value
            End Set
        End Property

        Public Property PalletWeight() As Weight
            Get
                Return Me.palletWeightField
            End Get
            Set(ByVal value As Weight)
                Me.palletWeightField = value
            End Set
        End Property

        Public Property ShipmentDimensions() As Dimensions
            Get
                Return Me.shipmentDimensionsField
            End Get
            Set(ByVal value As Dimensions)
                Me.shipmentDimensionsField = value
            End Set
        End Property

        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(ByVal value As String)
                Me.commentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SpecialServicePayments")>  _
        Public Property SpecialServicePayments() As FreightSpecialServicePayment()
            Get
                Return Me.specialServicePaymentsField
            End Get
            Set(ByVal value As FreightSpecialServicePayment())
                Me.specialServicePaymentsField = value
            End Set
        End Property

        Public Property HazardousMaterialsEmergencyContactNumber() As String
            Get
                Return Me.hazardousMaterialsEmergencyContactNumberField
            End Get
            Set(ByVal value As String)
                Me.hazardousMaterialsEmergencyContactNumberField = value
            End Set
        End Property

        Public Property HazardousMaterialsOfferor() As String
            Get
                Return Me.hazardousMaterialsOfferorField
            End Get
            Set(ByVal value As String)
                Me.hazardousMaterialsOfferorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LineItems")>  _
        Public Property LineItems() As FreightShipmentLineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set(ByVal value As FreightShipmentLineItem())
                Me.lineItemsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class PrintedReference
        Inherits Object

        ''' <summary>
        ''' Pairs an optional enum type with a string value; a value sent without TypeSpecified set
        ''' carries no type.
        ''' </summary>
        Private typeField As PrintedReferenceType

        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' The reference value is stored and written as given, and omitted when Nothing.
        ''' </summary>
        Private valueField As String

        Public Property Type() As PrintedReferenceType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As PrintedReferenceType)
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class LiabilityCoverageDetail
        Inherits Object

        ''' <summary>
        ''' Coverage pairs an optional enum type with a Money amount; the amount is written whenever
        ''' it is not Nothing, independent of CoverageTypeSpecified.
        ''' </summary>
        Private coverageTypeField As LiabilityCoverageType

        Private coverageTypeFieldSpecified As Boolean

        ''' <summary>
        ''' The amount's currency and figure live in the Money object; this class only holds the
        ''' reference to it.
        ''' </summary>
        Private coverageAmountField As Money

        Public Property CoverageType() As LiabilityCoverageType
            Get
                Return Me.coverageTypeField
            End Get
            Set(ByVal value As LiabilityCoverageType)
                Me.coverageTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CoverageTypeSpecified() As Boolean
            Get
                Return Me.coverageTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.coverageTypeFieldSpecified = value
            End Set
        End Property

        Public Property CoverageAmount() As Money
            Get
                Return Me.coverageAmountField
            End Get
            Set(ByVal value As Money)
                Me.coverageAmountField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class FreightSpecialServicePayment
        Inherits Object

        ''' <summary>
        ''' Both members are optional enums, so a payment entry can name a service without a payer,
        ''' or the reverse, depending on which flags are set.
        ''' </summary>
        Private specialServiceField As ShipmentSpecialServiceType

        Private specialServiceFieldSpecified As Boolean

        ''' <summary>
        ''' Because this uses the same role enum as FreightShipmentDetail.Role, any role value valid
        ''' there is also accepted here.
        ''' </summary>
        Private paymentTypeField As FreightShipmentRoleType

        Private paymentTypeFieldSpecified As Boolean

        Public Property SpecialService() As ShipmentSpecialServiceType
            Get
                Return Me.specialServiceField
            End Get
            Set(ByVal value As ShipmentSpecialServiceType)
                Me.specialServiceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SpecialServiceSpecified() As Boolean
            Get
                Return Me.specialServiceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.specialServiceFieldSpecified = value
            End Set
        End Property

        Public Property PaymentType() As FreightShipmentRoleType
            Get
                Return Me.paymentTypeField
            End Get
            Set(ByVal value As FreightShipmentRoleType)
                Me.paymentTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PaymentTypeSpecified() As Boolean
            Get
                Return Me.paymentTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.paymentTypeFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class FreightShipmentLineItem
        Inherits Object

        ''' <summary>
        ''' One freight line. Its optional enums and Boolean use Specified flags, its counts are
        ''' integer text, and weight, dimensions and volume are nested objects written only when not
        ''' Nothing.
        ''' </summary>
        Private freightClassField As FreightClassType

        Private freightClassFieldSpecified As Boolean

        ''' <summary>
        ''' ClassProvidedByCustomer needs its flag for the same reason as PackingListEnclosed: it
        ''' lets an explicit False differ from leaving the question unanswered.
        ''' </summary>
        Private classProvidedByCustomerField As Boolean

        Private classProvidedByCustomerFieldSpecified As Boolean

        ''' <summary>
        ''' Handling units and pieces are nonNegativeInteger text with no cross-check, so 2 handling
        ''' units holding 40 pieces are simply sent as "2" and "40".
        ''' </summary>
        Private handlingUnitsField As String

        ''' <summary>
        ''' Packaging is an optional enum, sent only while PackagingSpecified is True.
        ''' </summary>
        Private packagingField As PhysicalPackagingType

        Private packagingFieldSpecified As Boolean

        Private piecesField As String

        ''' <summary>
        ''' The NMFC code is free text sent verbatim, and nothing ties it to FreightClass.
        ''' </summary>
        Private nmfcCodeField As String

        ''' <summary>
        ''' The hazardous option is an enum whose zero value is still a real member, so only
        ''' HazardousMaterialsSpecified shows whether it was meant.
        ''' </summary>
        Private hazardousMaterialsField As HazardousCommodityOptionType

        Private hazardousMaterialsFieldSpecified As Boolean

        ''' <summary>
        ''' The purchase order number and description are plain strings, omitted when Nothing.
        ''' </summary>
        Private purchaseOrderNumberField As String

        Private descriptionField As String

        ''' <summary>
        ''' Weight, dimensions and volume are independent nested objects; this class derives none of
        ''' them from the others.
        ''' </summary>
        Private weightField As Weight

        Private dimensionsField As Dimensions

        Private volumeField As Volume

        Public Property FreightClass() As FreightClassType
            Get
                Return Me.freightClassField
            End Get
            Set(ByVal value As FreightClassType)
                Me.freightClassField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightClassSpecified() As Boolean
            Get
                Return Me.freightClassFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.freightClassFieldSpecified = value
            End Set
        End Property

        Public Property ClassProvidedByCustomer() As Boolean
            Get
                Return Me.classProvidedByCustomerField
            End Get
            Set(ByVal value As Boolean)
                Me.classProvidedByCustomerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClassProvidedByCustomerSpecified() As Boolean
            Get
                Return Me.classProvidedByCustomerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.classProvidedByCustomerFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property HandlingUnits() As String
            Get
                Return Me.handlingUnitsField
            End Get
            Set(ByVal value As String)
                Me.handlingUnitsField = value
            End Set
        End Property

        Public Property Packaging() As PhysicalPackagingType
            Get
                Return Me.packagingField
            End Get
            Set(ByVal value As PhysicalPackagingType)
                Me.packagingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingSpecified() As Boolean
            Get
                Return Me.packagingFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.packagingFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Pieces() As String
            Get
                Return Me.piecesField
            End Get
            Set(ByVal value As String)
                Me.piecesField = value
            End Set
        End Property

        Public Property NmfcCode() As String
            Get
                Return Me.nmfcCodeField
            End Get
            Set(ByVal value As String)
                Me.nmfcCodeField = value
            End Set
        End Property

        Public Property HazardousMaterials() As HazardousCommodityOptionType
            Get
                Return Me.hazardousMaterialsField
            End Get
            Set(ByVal value As HazardousCommodityOptionType)
                Me.hazardousMaterialsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HazardousMaterialsSpecified() As Boolean
            Get
                Return Me.hazardousMaterialsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.hazardousMaterialsFieldSpecified = value
            End Set
        End Property

        Public Property PurchaseOrderNumber() As String
            Get
                Return Me.purchaseOrderNumberField
            End Get
            Set(ByVal value As String)
                Me.purchaseOrderNumberField = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set(ByVal value As Weight)
                Me.weightField = value
            End Set
        End Property

        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set(ByVal value As Dimensions)
                Me.dimensionsField = value
            End Set
        End Property

        Public Property Volume() As Volume
            Get
                Return Me.volumeField
            End Get
            Set(ByVal value As Volume)
                Me.volumeField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class Volume
        Inherits Object

        ''' <summary>
        ''' Both the unit and the numeric value carry their own flags. For example, a Value of 12.5
        ''' with only ValueSpecified True writes the number with no Units element, so a consumer
        ''' cannot tell the unit.
        ''' </summary>
        Private unitsField As VolumeUnits

        Private unitsFieldSpecified As Boolean

        ''' <summary>
        ''' Decimal keeps the value exact in the XML, so 12.5 is written as 12.5 with no binary
        ''' rounding.
        ''' </summary>
        Private valueField As Decimal

        Private valueFieldSpecified As Boolean

        Public Property Units() As VolumeUnits
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As VolumeUnits)
                Me.unitsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.unitsFieldSpecified = value
            End Set
        End Property

        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Decimal)
                Me.valueField = value
            End Set
        End Property

        ''' <summary>
        ''' A Value of 0 is written only when this flag is True; otherwise zero and unset look the
        ''' same and the element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valueFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ShipmentConsolidationDetail
        Inherits Object

        ''' <summary>
        ''' The timestamp is a String, not a Date, so it is neither parsed nor reformatted; whatever
        ''' text is assigned is sent as is.
        ''' </summary>
        Private relationshipTimestampField As String

        ''' <summary>
        ''' The consolidation type and the shipment's role in it are optional enums, each gated by
        ''' its own Specified flag.
        ''' </summary>
        Private typeField As ConsolidationType

        Private typeFieldSpecified As Boolean

        Private roleField As ConsolidationShipmentRoleType

        Private roleFieldSpecified As Boolean

        ''' <summary>
        ''' Associated tracking ids are flattened into repeated AssociatedTrackingIds elements, one
        ''' per array entry.
        ''' </summary>
        Private associatedTrackingIdsField() As AssociatedTrackingId

        ''' <summary>
        ''' The special services and the two distribution details are nested objects written only
        ''' when they are not Nothing; the class does not require either distribution detail to
        ''' match Type.
        ''' </summary>
        Private specialServicesRequestedField As ConsolidationSpecialServicesRequested

        Private internationalDistributionDetailField As ShipmentInternationalDistributionDetail

        Private transborderDistributionDetailField As ShipmentTransborderDistributionDetail

        Public Property RelationshipTimestamp() As String
            Get
                Return Me.relationshipTimestampField
            End Get
            Set(ByVal value As String)
                Me.relationshipTimestampField = value
            End Set
        End Property

        Public Property Type() As ConsolidationType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As ConsolidationType)
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        Public Property Role() As ConsolidationShipmentRoleType
            Get
                Return Me.roleField
            End Get
            Set(ByVal value As ConsolidationShipmentRoleType)
                Me.roleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.roleFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AssociatedTrackingIds")>  _
        Public Property AssociatedTrackingIds() As AssociatedTrackingId()
            Get
                Return Me.associatedTrackingIdsField
            End Get
            Set(ByVal value As AssociatedTrackingId())
                Me.associatedTrackingIdsField = value
            End Set
        End Property

        Public Property SpecialServicesRequested() As ConsolidationSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set(ByVal value As ConsolidationSpecialServicesRequested)
                Me.specialServicesRequestedField = value
            End Set
        End Property

        Public Property InternationalDistributionDetail() As ShipmentInternationalDistributionDetail
            Get
                Return Me.internationalDistributionDetailField
            End Get
            Set(ByVal value As ShipmentInternationalDistributionDetail)
                Me.internationalDistributionDetailField = value
            End Set
        End Property

        Public Property TransborderDistributionDetail() As ShipmentTransborderDistributionDetail
            Get
                Return Me.transborderDistributionDetailField
            End Get
            Set(ByVal value As ShipmentTransborderDistributionDetail)
                Me.transborderDistributionDetailField = value
            End Set
        End Property
    End Class

End Namespace
