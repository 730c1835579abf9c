' Holds plain data classes that XmlSerializer maps to and from the elements of a SOAP shipping
' service schema: each class is one complex type and each property one child element, and every
' accessor only reads or writes its backing field. Classes nest by reference:
' FreightShipmentDetail holds arrays of PrintedReference, FreightSpecialServicePayment and
' FreightShipmentLineItem; a line item holds Dimensions and Volume; EtdDetail holds
' UploadDocumentReferenceDetail items; and CustomDeliveryWindowDetail holds a DateRange. Optional
' value-typed members are paired with an XmlIgnore'd Boolean Specified flag. The serializer writes
' such a member only when its flag is True, and sets the flag itself when it reads the element.
' Callers build an object graph by setting properties and flags before serialization, and read
' deserialized graphs the same way.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipOne_v14

    #Region "Shared"

    ''' <summary>
    ''' The same attribute set precedes every class here. GeneratedCode tags the class as tool
    ''' output, DesignerCategory("code") opens it as code rather than in a designer, and
    ''' DebuggerStepThrough lets the debugger step over these accessors. XmlType places the type in
    ''' the schema namespace so its elements are written namespace-qualified, and Serializable lets
    ''' runtime formatters copy the private fields, including the Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class UploadDocumentReferenceDetail

        ''' <summary>
        ''' Held as String because XmlSerializer maps the schema's integer types such as
        ''' nonNegativeInteger to text. Nothing in this class parses or range-checks it, so "-1" or
        ''' "abc" is stored as given, and a Nothing value leaves the element out.
        ''' </summary>
        Private lineNumberField As String

        Private customerReferenceField As String

        Private descriptionField As String

        ''' <summary>
        ''' Value-typed, so it can never be Nothing. Whether it reaches the XML depends only on
        ''' documentProducerFieldSpecified.
        ''' </summary>
        Private documentProducerField As UploadDocumentProducerType

        ''' <summary>
        ''' Defaults to False, so a producer assigned without also setting DocumentProducerSpecified
        ''' to True is silently dropped from the serialized element.
        ''' </summary>
        Private documentProducerFieldSpecified As Boolean

        Private documentTypeField As UploadDocumentType

        Private documentTypeFieldSpecified As Boolean

        Private documentIdField As String

        Private documentIdProducerField As UploadDocumentIdProducer

        Private documentIdProducerFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property LineNumber() As String
            Get
                Return Me.lineNumberField
            End Get
            Set(ByVal value As String)
                Me.lineNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set(ByVal value As String)
                Me.customerReferenceField = value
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
        Public Property DocumentProducer() As UploadDocumentProducerType
            Get
                Return Me.documentProducerField
            End Get
            Set(ByVal value As UploadDocumentProducerType)
                ' Assigning here does not touch the Specified flag; callers must set both, in
                ' either order, before serialization for the value to appear.
                Me.documentProducerField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DocumentProducerSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag out of the XML, while the serializer still finds it by
                ' the MemberNameSpecified naming pattern. Renaming either the property or its flag
                ' breaks that pairing, and the value would then always be written.
                Return Me.documentProducerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.documentProducerFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocumentType() As UploadDocumentType
            Get
                ' As with DocumentProducer, this value is emitted only when DocumentTypeSpecified
                ' is True. After deserialization, a missing element leaves the enum at its zero
                ' value with the flag False.
                Return Me.documentTypeField
            End Get
            Set(ByVal value As UploadDocumentType)
                Me.documentTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DocumentTypeSpecified() As Boolean
            Get
                Return Me.documentTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.documentTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocumentId() As String
            Get
                ' A reference-typed string needs no flag: Nothing means the element is omitted,
                ' while an empty string is written as an empty element.
                Return Me.documentIdField
            End Get
            Set(ByVal value As String)
                Me.documentIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocumentIdProducer() As UploadDocumentIdProducer
            Get
                ' Third optional enum in this class with its own flag. The three flags are
                ' independent, so any subset of producer, type and id-producer can be sent.
                Return Me.documentIdProducerField
            End Get
            Set(ByVal value As UploadDocumentIdProducer)
                Me.documentIdProducerField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DocumentIdProducerSpecified() As Boolean
            Get
                Return Me.documentIdProducerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.documentIdProducerFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class InternationalControlledExportDetail

        ''' <summary>
        ''' Unlike most enums in this file, Type has no Specified companion, so it is always
        ''' serialized; an instance built without assigning it sends the enum's zero value.
        ''' </summary>
        Private typeField As InternationalControlledExportType

        Private foreignTradeZoneCodeField As String

        Private entryNumberField As String

        Private licenseOrPermitNumberField As String

        ''' <summary>
        ''' Combined with the "date" DataType on its property, only the calendar day of this Date is
        ''' written; any time-of-day part is discarded on output.
        ''' </summary>
        Private licenseOrPermitExpirationDateField As Date

        ''' <summary>
        ''' Gates LicenseOrPermitExpirationDate the same way as the other flags. Because Date is a
        ''' value type and never Nothing, this flag is the only way to leave the expiration out.
        ''' </summary>
        Private licenseOrPermitExpirationDateFieldSpecified As Boolean

        '''<remarks/>
        Public Property Type() As InternationalControlledExportType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As InternationalControlledExportType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ForeignTradeZoneCode() As String
            Get
                Return Me.foreignTradeZoneCodeField
            End Get
            Set(ByVal value As String)
                Me.foreignTradeZoneCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EntryNumber() As String
            Get
                Return Me.entryNumberField
            End Get
            Set(ByVal value As String)
                Me.entryNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LicenseOrPermitNumber() As String
            Get
                Return Me.licenseOrPermitNumberField
            End Get
            Set(ByVal value As String)
                Me.licenseOrPermitNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property LicenseOrPermitExpirationDate() As Date
            Get
                Return Me.licenseOrPermitExpirationDateField
            End Get
            Set(ByVal value As Date)
                ' The setter stores the full Date including its time component; truncation to a
                ' day happens only when XmlSerializer formats it, so reading the property back
                ' before serialization still shows the time.
                Me.licenseOrPermitExpirationDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LicenseOrPermitExpirationDateSpecified() As Boolean
            Get
                Return Me.licenseOrPermitExpirationDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.licenseOrPermitExpirationDateFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class InternationalTrafficInArmsRegulationsDetail

        ''' <summary>
        ''' Single optional string. Either a Nothing string or a Nothing reference to the whole
        ''' detail object keeps the license number out of the request.
        ''' </summary>
        Private licenseOrExemptionNumberField As String

        '''<remarks/>
        Public Property LicenseOrExemptionNumber() As String
            Get
                Return Me.licenseOrExemptionNumberField
            End Get
            Set(ByVal value As String)
                Me.licenseOrExemptionNumberField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class ShipmentDryIceDetail

        ''' <summary>
        ''' Integer-valued count carried as text under the nonNegativeInteger mapping; for example,
        ''' "2" is written as a PackageCount element with content 2, and nothing here checks that it
        ''' matches any other count in the graph.
        ''' </summary>
        Private packageCountField As String

        ''' <summary>
        ''' Weight is a reference type, so leaving it Nothing omits the TotalWeight element; no
        ''' Specified flag exists for it.
        ''' </summary>
        Private totalWeightField As Weight

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set(ByVal value As String)
                Me.packageCountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set(ByVal value As Weight)
                ' Stores the caller's Weight instance itself, so later changes to that object are
                ' visible here and in anything serialized afterward.
                Me.totalWeightField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class HomeDeliveryPremiumDetail

        ''' <summary>
        ''' No flag accompanies this enum, so it is always written and carries the zero value when
        ''' never assigned.
        ''' </summary>
        Private homeDeliveryPremiumTypeField As HomeDeliveryPremiumType

        ''' <summary>
        ''' The property over this field is declared as [Date] because Date is a reserved word in
        ''' Visual Basic; the brackets only escape the name, so the XML element is still called
        ''' Date.
        ''' </summary>
        Private dateField As Date

        ''' <summary>
        ''' Default False keeps the Date element out even after a date has been assigned, until
        ''' DateSpecified is set to True.
        ''' </summary>
        Private dateFieldSpecified As Boolean

        Private phoneNumberField As String

        '''<remarks/>
        Public Property HomeDeliveryPremiumType() As HomeDeliveryPremiumType
            Get
                Return Me.homeDeliveryPremiumTypeField
            End Get
            Set(ByVal value As HomeDeliveryPremiumType)
                Me.homeDeliveryPremiumTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set(ByVal value As Date)
                Me.dateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dateFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                ' Plain optional string; nothing here checks its format.
                Return Me.phoneNumberField
            End Get
            Set(ByVal value As String)
                Me.phoneNumberField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class FreightGuaranteeDetail

        ''' <summary>
        ''' Both members of this class are optional. For example, with TypeSpecified False and
        ''' DateSpecified True, only the Date element is written, even if Type holds a non-zero
        ''' value.
        ''' </summary>
        Private typeField As FreightGuaranteeType

        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' Serialized with the "date" DataType, so only the day is emitted. The property is
        ''' bracketed as [Date] for the same keyword reason as in HomeDeliveryPremiumDetail.
        ''' </summary>
        Private dateField As Date

        Private dateFieldSpecified As Boolean

        '''<remarks/>
        Public Property Type() As FreightGuaranteeType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As FreightGuaranteeType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set(ByVal value As Date)
                ' Assigning a date does not set DateSpecified; both steps are needed for the value
                ' to be sent.
                Me.dateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dateFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class EtdDetail

        ''' <summary>
        ''' Arrays marked with XmlElement are written as repeated sibling elements with no wrapper.
        ''' A two-item array yields two RequestedDocumentCopies elements, while Nothing or an empty
        ''' array yields none. On read, a missing element leaves this field Nothing rather than an
        ''' empty array.
        ''' </summary>
        Private requestedDocumentCopiesField() As RequestedShippingDocumentType

        ''' <summary>
        ''' Same flat repeated-element form as RequestedDocumentCopies, with each
        ''' UploadDocumentReferenceDetail carrying its own set of Specified flags.
        ''' </summary>
        Private documentReferencesField() As UploadDocumentReferenceDetail

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RequestedDocumentCopies")>
        Public Property RequestedDocumentCopies() As RequestedShippingDocumentType()
            Get
                Return Me.requestedDocumentCopiesField
            End Get
            Set(ByVal value() As RequestedShippingDocumentType)
                ' The setter keeps the array reference rather than a copy, so elements the caller
                ' changes in that array after assigning it are what gets serialized.
                Me.requestedDocumentCopiesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DocumentReferences")>
        Public Property DocumentReferences() As UploadDocumentReferenceDetail()
            Get
                Return Me.documentReferencesField
            End Get
            Set(ByVal value() As UploadDocumentReferenceDetail)
                Me.documentReferencesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class CustomDeliveryWindowDetail

        ''' <summary>
        ''' Every member of the window here is optional and independent: a type, a single time, a
        ''' DateRange and a single date can be set in any combination, and no code in this class
        ''' requires or forbids any of them together.
        ''' </summary>
        Private typeField As CustomDeliveryWindowType

        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' Used with the "time" DataType, so only the time-of-day part of this Date is meaningful
        ''' in the XML; its calendar date is not written.
        ''' </summary>
        Private requestTimeField As Date

        ''' <summary>
        ''' Without this flag set to True, RequestTime is omitted even when a non-midnight time has
        ''' been assigned.
        ''' </summary>
        Private requestTimeFieldSpecified As Boolean

        ''' <summary>
        ''' Nested DateRange object; Nothing omits the RequestRange element, and when it is present
        ''' its Begins and Ends are still individually gated by their own flags.
        ''' </summary>
        Private requestRangeField As DateRange

        ''' <summary>
        ''' Written with the "date" DataType, so only the day is sent, and only when
        ''' RequestDateSpecified is True.
        ''' </summary>
        Private requestDateField As Date

        Private requestDateFieldSpecified As Boolean

        '''<remarks/>
        Public Property Type() As CustomDeliveryWindowType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As CustomDeliveryWindowType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>
        Public Property RequestTime() As Date
            Get
                Return Me.requestTimeField
            End Get
            Set(ByVal value As Date)
                Me.requestTimeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RequestTimeSpecified() As Boolean
            Get
                Return Me.requestTimeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.requestTimeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestRange() As DateRange
            Get
                Return Me.requestRangeField
            End Get
            Set(ByVal value As DateRange)
                Me.requestRangeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property RequestDate() As Date
            Get
                Return Me.requestDateField
            End Get
            Set(ByVal value As Date)
                Me.requestDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RequestDateSpecified() As Boolean
            Get
                Return Me.requestDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.requestDateFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class DateRange

        ''' <summary>
        ''' Each end of the range is optional through its own flag, so an open range with only
        ''' Begins or only Ends can be expressed. Nothing here checks that Begins precedes Ends.
        ''' </summary>
        Private beginsField As Date

        Private beginsFieldSpecified As Boolean

        Private endsField As Date

        ''' <summary>
        ''' Setting EndsSpecified without assigning Ends sends the default Date value, formatted as
        ''' a day, because the flag alone decides emission.
        ''' </summary>
        Private endsFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property Begins() As Date
            Get
                Return Me.beginsField
            End Get
            Set(ByVal value As Date)
                Me.beginsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property BeginsSpecified() As Boolean
            Get
                Return Me.beginsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.beginsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property Ends() As Date
            Get
                Return Me.endsField
            End Get
            Set(ByVal value As Date)
                ' As with Begins, only the date part survives serialization.
                Me.endsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class ExpressFreightDetail

        ''' <summary>
        ''' For an optional Boolean, the flag is the only way to send False explicitly. With
        ''' PackingListEnclosedSpecified False the element is absent; with it True, False is written
        ''' as a literal value.
        ''' </summary>
        Private packingListEnclosedField As Boolean

        Private packingListEnclosedFieldSpecified As Boolean

        ''' <summary>
        ''' Mapped as positiveInteger, so in schema terms "0" is out of range. This class still
        ''' accepts and serializes any string, including "0" and non-numeric text.
        ''' </summary>
        Private shippersLoadAndCountField As String

        ''' <summary>
        ''' Optional free-text string; Nothing omits it.
        ''' </summary>
        Private bookingConfirmationNumberField As String

        '''<remarks/>
        Public Property PackingListEnclosed() As Boolean
            Get
                Return Me.packingListEnclosedField
            End Get
            Set(ByVal value As Boolean)
                Me.packingListEnclosedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PackingListEnclosedSpecified() As Boolean
            Get
                Return Me.packingListEnclosedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.packingListEnclosedFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>
        Public Property ShippersLoadAndCount() As String
            Get
                Return Me.shippersLoadAndCountField
            End Get
            Set(ByVal value As String)
                Me.shippersLoadAndCountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BookingConfirmationNumber() As String
            Get
                Return Me.bookingConfirmationNumberField
            End Get
            Set(ByVal value As String)
                Me.bookingConfirmationNumberField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class FreightShipmentDetail

        ''' <summary>
        ''' The widest class here. Its scalar members, nested objects and four repeated-element
        ''' arrays are each optional by their own means: Nothing for references and arrays,
        ''' Specified flags for enums and the Decimal.
        ''' </summary>
        Private fedExFreightAccountNumberField As String

        ''' <summary>
        ''' Reference to a ContactAndAddress object; the property name and type name differ, so the
        ''' element is named FedExFreightBillingContactAndAddress.
        ''' </summary>
        Private fedExFreightBillingContactAndAddressField As ContactAndAddress

        Private alternateBillingField As Party

        ''' <summary>
        ''' Serialized as repeated PrintedReferences elements without a wrapper. Each item's Type is
        ''' gated separately by that item's TypeSpecified.
        ''' </summary>
        Private printedReferencesField() As PrintedReference

        ''' <summary>
        ''' Role uses the same enum type as FreightSpecialServicePayment.PaymentType, and like it is
        ''' sent only when its flag is True.
        ''' </summary>
        Private roleField As FreightShipmentRoleType

        Private roleFieldSpecified As Boolean

        Private collectTermsTypeField As FreightCollectTermsType

        Private collectTermsTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Money object for a per-unit value. DeclaredValueUnits beside it is a separate free
        ''' string, and no code links the two or computes a total from them.
        ''' </summary>
        Private declaredValuePerUnitField As Money

        Private declaredValueUnitsField As String

        Private liabilityCoverageDetailField As LiabilityCoverageDetail

        ''' <summary>
        ''' Each string in the array becomes its own Coupons element; an array of three strings
        ''' produces three sibling elements in array order.
        ''' </summary>
        Private couponsField() As String

        ''' <summary>
        ''' Carried as text like the other integer mappings. It is not derived from LineItems;
        ''' nothing here adds up the line items' HandlingUnits, so the caller must keep the two
        ''' consistent.
        ''' </summary>
        Private totalHandlingUnitsField As String

        ''' <summary>
        ''' A Decimal cannot be Nothing, so a zero discount and an absent discount differ only by
        ''' ClientDiscountPercentSpecified. For example, 12.5 with the flag False is not sent at
        ''' all.
        ''' </summary>
        Private clientDiscountPercentField As Decimal

        Private clientDiscountPercentFieldSpecified As Boolean

        ''' <summary>
        ''' Weight and Dimensions objects for the shipment as a whole are optional by reference;
        ''' each line item has its own Weight and Dimensions as well.
        ''' </summary>
        Private palletWeightField As Weight

        Private shipmentDimensionsField As Dimensions

        Private commentField As String

        ''' <summary>
        ''' Repeated SpecialServicePayments elements, each pairing a special service with the party
        ''' role that pays for it.
        ''' </summary>
        Private specialServicePaymentsField() As FreightSpecialServicePayment

        ''' <summary>
        ''' Two hazardous-material strings with no flag and no checks; Nothing omits each.
        ''' </summary>
        Private hazardousMaterialsEmergencyContactNumberField As String

        Private hazardousMaterialsOfferorField As String

        ''' <summary>
        ''' Repeated LineItems elements, written in array order. A Nothing array sends none, and
        ''' nothing here requires at least one.
        ''' </summary>
        Private lineItemsField() As FreightShipmentLineItem

        '''<remarks/>
        Public Property FedExFreightAccountNumber() As String
            Get
                Return Me.fedExFreightAccountNumberField
            End Get
            Set(ByVal value As String)
                Me.fedExFreightAccountNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FedExFreightBillingContactAndAddress() As ContactAndAddress
            Get
                Return Me.fedExFreightBillingContactAndAddressField
            End Get
            Set(ByVal value As ContactAndAddress)
                Me.fedExFreightBillingContactAndAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property AlternateBilling() As Party
            Get
                Return Me.alternateBillingField
            End Get
            Set(ByVal value As Party)
                Me.alternateBillingField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PrintedReferences")>
        Public Property PrintedReferences() As PrintedReference()
            Get
                Return Me.printedReferencesField
            End Get
            Set(ByVal value() As PrintedReference)
                Me.printedReferencesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Role() As FreightShipmentRoleType
            Get
                Return Me.roleField
            End Get
            Set(ByVal value As FreightShipmentRoleType)
                Me.roleField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.roleFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property CollectTermsType() As FreightCollectTermsType
            Get
                Return Me.collectTermsTypeField
            End Get
            Set(ByVal value As FreightCollectTermsType)
                Me.collectTermsTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CollectTermsTypeSpecified() As Boolean
            Get
                Return Me.collectTermsTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.collectTermsTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property DeclaredValuePerUnit() As Money
            Get
                Return Me.declaredValuePerUnitField
            End Get
            Set(ByVal value As Money)
                Me.declaredValuePerUnitField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DeclaredValueUnits() As String
            Get
                Return Me.declaredValueUnitsField
            End Get
            Set(ByVal value As String)
                Me.declaredValueUnitsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LiabilityCoverageDetail() As LiabilityCoverageDetail
            Get
                Return Me.liabilityCoverageDetailField
            End Get
            Set(ByVal value As LiabilityCoverageDetail)
                Me.liabilityCoverageDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Coupons")>
        Public Property Coupons() As String()
            Get
                Return Me.couponsField
            End Get
            Set(ByVal value() As String)
                Me.couponsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property TotalHandlingUnits() As String
            Get
                Return Me.totalHandlingUnitsField
            End Get
            Set(ByVal value As String)
                Me.totalHandlingUnitsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDiscountPercent() As Decimal
            Get
                Return Me.clientDiscountPercentField
            End Get
            Set(ByVal value As Decimal)
                ' Assigning a percentage does not mark it as specified; set
                ' ClientDiscountPercentSpecified to True as well.
                Me.clientDiscountPercentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ClientDiscountPercentSpecified() As Boolean
            Get
                Return Me.clientDiscountPercentFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.clientDiscountPercentFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PalletWeight() As Weight
            Get
                Return Me.palletWeightField
            End Get
            Set(ByVal value As Weight)
                Me.palletWeightField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ShipmentDimensions() As Dimensions
            Get
                Return Me.shipmentDimensionsField
            End Get
            Set(ByVal value As Dimensions)
                Me.shipmentDimensionsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set(ByVal value As String)
                Me.commentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServicePayments")>
        Public Property SpecialServicePayments() As FreightSpecialServicePayment()
            Get
                Return Me.specialServicePaymentsField
            End Get
            Set(ByVal value() As FreightSpecialServicePayment)
                Me.specialServicePaymentsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HazardousMaterialsEmergencyContactNumber() As String
            Get
                Return Me.hazardousMaterialsEmergencyContactNumberField
            End Get
            Set(ByVal value As String)
                Me.hazardousMaterialsEmergencyContactNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HazardousMaterialsOfferor() As String
            Get
                Return Me.hazardousMaterialsOfferorField
            End Get
            Set(ByVal value As String)
                Me.hazardousMaterialsOfferorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("LineItems")>
        Public Property LineItems() As FreightShipmentLineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set(ByVal value() As FreightShipmentLineItem)
                ' Stores the caller's array reference directly, as every array setter here does.
                Me.lineItemsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class PrintedReference

        ''' <summary>
        ''' Type is optional through its flag, while Value is an optional string; a reference with
        ''' neither set still serializes as an empty PrintedReferences element.
        ''' </summary>
        Private typeField As PrintedReferenceType

        Private typeFieldSpecified As Boolean

        Private valueField As String

        '''<remarks/>
        Public Property Type() As PrintedReferenceType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As PrintedReferenceType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                ' Within this Set block, value is the setter's parameter rather than the Value
                ' property, because Visual Basic ignores case and the parameter hides the
                ' same-named property there.
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class LiabilityCoverageDetail

        ''' <summary>
        ''' The coverage type is optional through its flag; CoverageAmount is an optional Money
        ''' reference, and the two are not tied together here.
        ''' </summary>
        Private coverageTypeField As LiabilityCoverageType

        Private coverageTypeFieldSpecified As Boolean

        Private coverageAmountField As Money

        '''<remarks/>
        Public Property CoverageType() As LiabilityCoverageType
            Get
                Return Me.coverageTypeField
            End Get
            Set(ByVal value As LiabilityCoverageType)
                Me.coverageTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property CoverageTypeSpecified() As Boolean
            Get
                Return Me.coverageTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.coverageTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property CoverageAmount() As Money
            Get
                Return Me.coverageAmountField
            End Get
            Set(ByVal value As Money)
                Me.coverageAmountField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class Dimensions

        ''' <summary>
        ''' All three measurements are text under the nonNegativeInteger mapping, so only whole
        ''' numbers fit the schema type. For example, Length "48", Width "40" and Height "36" give
        ''' three elements followed by Units, while "10.5" is still accepted and written by this
        ''' class.
        ''' </summary>
        Private lengthField As String

        Private widthField As String

        Private heightField As String

        ''' <summary>
        ''' Units has no Specified flag, so it is always serialized; an instance whose units were
        ''' never assigned sends the enum's zero value alongside the measurements.
        ''' </summary>
        Private unitsField As LinearUnits

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property Length() As String
            Get
                Return Me.lengthField
            End Get
            Set(ByVal value As String)
                Me.lengthField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property Width() As String
            Get
                Return Me.widthField
            End Get
            Set(ByVal value As String)
                Me.widthField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property Height() As String
            Get
                Return Me.heightField
            End Get
            Set(ByVal value As String)
                Me.heightField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As LinearUnits)
                ' Nothing here converts measurements when the units change; switching Units leaves
                ' Length, Width and Height as they were.
                Me.unitsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class FreightSpecialServicePayment

        ''' <summary>
        ''' Both members are enums with their own flags. With only SpecialServiceSpecified True, the
        ''' payment names a service but no paying role.
        ''' </summary>
        Private specialServiceField As ShipmentSpecialServiceType

        Private specialServiceFieldSpecified As Boolean

        ''' <summary>
        ''' Reuses FreightShipmentRoleType, the same enum as FreightShipmentDetail.Role, to say
        ''' which party pays for this service.
        ''' </summary>
        Private paymentTypeField As FreightShipmentRoleType

        Private paymentTypeFieldSpecified As Boolean

        '''<remarks/>
        Public Property SpecialService() As ShipmentSpecialServiceType
            Get
                Return Me.specialServiceField
            End Get
            Set(ByVal value As ShipmentSpecialServiceType)
                Me.specialServiceField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SpecialServiceSpecified() As Boolean
            Get
                Return Me.specialServiceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.specialServiceFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PaymentType() As FreightShipmentRoleType
            Get
                Return Me.paymentTypeField
            End Get
            Set(ByVal value As FreightShipmentRoleType)
                Me.paymentTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PaymentTypeSpecified() As Boolean
            Get
                Return Me.paymentTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.paymentTypeFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class FreightShipmentLineItem

        ''' <summary>
        ''' A line item mixes flag-gated enums and Booleans with integer strings and nested Weight,
        ''' Dimensions and Volume objects. Each member is optional independently of the others.
        ''' </summary>
        Private freightClassField As FreightClassType

        Private freightClassFieldSpecified As Boolean

        ''' <summary>
        ''' Optional Boolean: to state that the class was not customer-supplied,
        ''' ClassProvidedByCustomerSpecified must be True, otherwise the False value is simply
        ''' absent.
        ''' </summary>
        Private classProvidedByCustomerField As Boolean

        Private classProvidedByCustomerFieldSpecified As Boolean

        ''' <summary>
        ''' HandlingUnits and Pieces are separate nonNegativeInteger strings; nothing relates them
        ''' to each other or to FreightShipmentDetail.TotalHandlingUnits.
        ''' </summary>
        Private handlingUnitsField As String

        Private packagingField As PhysicalPackagingType

        Private packagingFieldSpecified As Boolean

        Private piecesField As String

        ''' <summary>
        ''' Free-form code string with no format check here.
        ''' </summary>
        Private nmfcCodeField As String

        ''' <summary>
        ''' Optional enum gated by hazardousMaterialsFieldSpecified; unrelated in code to the
        ''' shipment-level hazardous-material contact strings.
        ''' </summary>
        Private hazardousMaterialsField As HazardousCommodityOptionType

        Private hazardousMaterialsFieldSpecified As Boolean

        Private purchaseOrderNumberField As String

        Private descriptionField As String

        Private weightField As Weight

        ''' <summary>
        ''' The property exposing this field is named Dimensions like its type; in an As clause the
        ''' name resolves to the type, so the declaration compiles and the element is named
        ''' Dimensions.
        ''' </summary>
        Private dimensionsField As Dimensions

        ''' <summary>
        ''' Optional Volume reference; inside it, units and value each need their own Specified flag
        ''' to appear.
        ''' </summary>
        Private volumeField As Volume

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
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property FreightClassSpecified() As Boolean
            Get
                Return Me.freightClassFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.freightClassFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClassProvidedByCustomer() As Boolean
            Get
                Return Me.classProvidedByCustomerField
            End Get
            Set(ByVal value As Boolean)
                Me.classProvidedByCustomerField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ClassProvidedByCustomerSpecified() As Boolean
            Get
                Return Me.classProvidedByCustomerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.classProvidedByCustomerFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property HandlingUnits() As String
            Get
                Return Me.handlingUnitsField
            End Get
            Set(ByVal value As String)
                Me.handlingUnitsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Packaging() As PhysicalPackagingType
            Get
                Return Me.packagingField
            End Get
            Set(ByVal value As PhysicalPackagingType)
                Me.packagingField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PackagingSpecified() As Boolean
            Get
                Return Me.packagingFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.packagingFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property Pieces() As String
            Get
                Return Me.piecesField
            End Get
            Set(ByVal value As String)
                Me.piecesField = value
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
        Public Property HazardousMaterials() As HazardousCommodityOptionType
            Get
                Return Me.hazardousMaterialsField
            End Get
            Set(ByVal value As HazardousCommodityOptionType)
                Me.hazardousMaterialsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property HazardousMaterialsSpecified() As Boolean
            Get
                Return Me.hazardousMaterialsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.hazardousMaterialsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property PurchaseOrderNumber() As String
            Get
                Return Me.purchaseOrderNumberField
            End Get
            Set(ByVal value As String)
                Me.purchaseOrderNumberField = value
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
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set(ByVal value As Dimensions)
                Me.dimensionsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Volume() As Volume
            Get
                Return Me.volumeField
            End Get
            Set(ByVal value As Volume)
                Me.volumeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class Volume

        ''' <summary>
        ''' Both parts of a volume are flag-gated. For example, Value 2.5 with ValueSpecified True
        ''' and UnitsSpecified False writes only the Value element, and no code here requires a unit
        ''' alongside it.
        ''' </summary>
        Private unitsField As VolumeUnits

        Private unitsFieldSpecified As Boolean

        Private valueField As Decimal

        Private valueFieldSpecified As Boolean

        '''<remarks/>
        Public Property Units() As VolumeUnits
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As VolumeUnits)
                Me.unitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.unitsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is stored unrounded; precision changes, if any, happen only in XML
                ' formatting.
                Me.valueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valueFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.SerializableAttribute()>  _
    Public Class VariableHandlingChargeDetail

        ''' <summary>
        ''' FixedValue is an optional Money reference while PercentValue is a flag-gated Decimal. No
        ''' code here prevents a caller from setting both or neither.
        ''' </summary>
        Private fixedValueField As Money

        Private percentValueField As Decimal

        Private percentValueFieldSpecified As Boolean

        ''' <summary>
        ''' The rate element basis and rate type basis are separate optional enums, each sent only
        ''' when its own Specified flag is True.
        ''' </summary>
        Private rateElementBasisField As RateElementBasisType

        Private rateElementBasisFieldSpecified As Boolean

        Private rateTypeBasisField As RateTypeBasisType

        Private rateTypeBasisFieldSpecified As Boolean

        '''<remarks/>
        Public Property FixedValue() As Money
            Get
                Return Me.fixedValueField
            End Get
            Set(ByVal value As Money)
                Me.fixedValueField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PercentValue() As Decimal
            Get
                Return Me.percentValueField
            End Get
            Set(ByVal value As Decimal)
                ' Storing a percentage leaves PercentValueSpecified unchanged, so a zero or any
                ' other value stays unsent until the flag is set.
                Me.percentValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property PercentValueSpecified() As Boolean
            Get
                Return Me.percentValueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.percentValueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property RateElementBasis() As RateElementBasisType
            Get
                Return Me.rateElementBasisField
            End Get
            Set(ByVal value As RateElementBasisType)
                Me.rateElementBasisField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RateElementBasisSpecified() As Boolean
            Get
                Return Me.rateElementBasisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rateElementBasisFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set(ByVal value As RateTypeBasisType)
                Me.rateTypeBasisField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                ' Last of the flag pairs in this class; as elsewhere, the serializer sets it to
                ' True on read when a RateTypeBasis element is present.
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property
    End Class

    #End Region

End Namespace
