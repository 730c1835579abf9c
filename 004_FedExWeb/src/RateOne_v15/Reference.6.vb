Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateOne_v15

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class UploadDocumentReferenceDetail

        ''' <summary>
        ''' One document reference; EtdDetail holds an array of these. XmlSerializer writes the
        ''' public properties as child elements in declaration order, so moving a property changes
        ''' the element order in the request. LineNumber is a String because its XML type,
        ''' nonNegativeInteger, has no upper bound. The caller must supply plain digits such as "1"
        ''' or "12", with no sign, decimal point or spaces.
        ''' </summary>
        Private lineNumberField As String

        Private customerReferenceField As String

        Private descriptionField As String

        Private documentProducerField As UploadDocumentProducerType

        ''' <summary>
        ''' XmlSerializer writes DocumentProducer only while this flag is True. An enum field can
        ''' never be Nothing, so the flag is the only way to mark it as absent. Setting
        ''' DocumentProducer alone does not set the flag, so the element is silently left out until
        ''' DocumentProducerSpecified is also set True. When reading XML, the serializer sets the
        ''' flag to True for each element it finds.
        ''' </summary>
        Private documentProducerFieldSpecified As Boolean

        Private documentTypeField As UploadDocumentType

        ''' <summary>
        ''' Same rule as DocumentProducerSpecified: DocumentType is sent only while this flag is
        ''' True. Without the flag, the enum's zero value is never sent by accident.
        ''' </summary>
        Private documentTypeFieldSpecified As Boolean

        Private documentIdField As String

        Private documentIdProducerField As UploadDocumentIdProducer

        ''' <summary>
        ''' DocumentIdProducer travels only while this flag is True; assigning the enum alone writes
        ''' nothing.
        ''' </summary>
        Private documentIdProducerFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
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
                Me.documentProducerField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentProducerSpecified() As Boolean
            Get
                Return Me.documentProducerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.documentProducerFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocumentType() As UploadDocumentType
            Get
                Return Me.documentTypeField
            End Get
            Set(ByVal value As UploadDocumentType)
                Me.documentTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
                Return Me.documentIdField
            End Get
            Set(ByVal value As String)
                Me.documentIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocumentIdProducer() As UploadDocumentIdProducer
            Get
                Return Me.documentIdProducerField
            End Get
            Set(ByVal value As UploadDocumentIdProducer)
                Me.documentIdProducerField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EtdDetail

        ''' <summary>
        ''' Both arrays are written as repeated sibling elements, named RequestedDocumentCopies and
        ''' DocumentReferences, with no wrapper element. A Nothing or empty array writes nothing.
        ''' The setters keep the caller's array itself, not a copy, so changing its items after
        ''' assignment changes what is later serialized.
        ''' </summary>
        Private requestedDocumentCopiesField() As RequestedShippingDocumentType

        Private documentReferencesField() As UploadDocumentReferenceDetail

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RequestedDocumentCopies")>  _
        Public Property RequestedDocumentCopies() As RequestedShippingDocumentType()
            Get
                Return Me.requestedDocumentCopiesField
            End Get
            Set(ByVal value As RequestedShippingDocumentType())
                Me.requestedDocumentCopiesField = value
            End Set
        End Property

        '''<remarks/>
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


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightGuaranteeDetail

        ''' <summary>
        ''' Type and Date each travel only while their Specified flag is True. An unset Type holds
        ''' the enum's zero value and an unset Date holds DateTime's default. Either one is sent as
        ''' if chosen once its flag is set without a value.
        ''' </summary>
        Private typeField As FreightGuaranteeType

        ''' <summary>
        ''' Must be set True alongside Type, or the guarantee type is left out.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' DataType date means only the calendar day is written. The time of day is dropped, not
        ''' rounded, so a value at 23:59 still sends that same day. The property is declared as
        ''' [Date] because Date is a Visual Basic keyword. The brackets do not change the element
        ''' name, which stays Date.
        ''' </summary>
        Private dateField As System.DateTime

        ''' <summary>
        ''' Must be set True alongside Date. The date is never sent on value alone, because a
        ''' DateTime cannot be Nothing.
        ''' </summary>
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
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As System.DateTime
            Get
                Return Me.dateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.dateField = value
            End Set
        End Property

        '''<remarks/>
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


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class HomeDeliveryPremiumDetail

        ''' <summary>
        ''' Same pairing rule as the other detail types: each value-type member below needs its
        ''' Specified flag to reach the XML.
        ''' </summary>
        Private homeDeliveryPremiumTypeField As HomeDeliveryPremiumType

        ''' <summary>
        ''' Without this flag the premium type is omitted, even after HomeDeliveryPremiumType is
        ''' assigned.
        ''' </summary>
        Private homeDeliveryPremiumTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Sent as a calendar day only, with the time of day dropped. The property is bracketed as
        ''' [Date] for the keyword, but the element name stays Date.
        ''' </summary>
        Private dateField As System.DateTime

        ''' <summary>
        ''' Date reaches the XML only while this flag is True.
        ''' </summary>
        Private dateFieldSpecified As Boolean

        ''' <summary>
        ''' Free text; nothing here checks its format, and Nothing leaves the element out.
        ''' </summary>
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
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HomeDeliveryPremiumTypeSpecified() As Boolean
            Get
                Return Me.homeDeliveryPremiumTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.homeDeliveryPremiumTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As System.DateTime
            Get
                Return Me.dateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.dateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
                Return Me.phoneNumberField
            End Get
            Set(ByVal value As String)
                Me.phoneNumberField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShipmentDryIceDetail

        ''' <summary>
        ''' A String for the unbounded nonNegativeInteger type. Give digits only, for example "3"; a
        ''' value such as "-1" or "3.0" does not match that type. TotalWeight left as Nothing omits
        ''' its element.
        ''' </summary>
        Private packageCountField As String

        Private totalWeightField As Weight

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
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
                Me.totalWeightField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class InternationalTrafficInArmsRegulationsDetail

        ''' <summary>
        ''' If this object is set but LicenseOrExemptionNumber is Nothing, an empty
        ''' InternationalTrafficInArmsRegulationsDetail element is still written. Leave the whole
        ''' detail Nothing to omit it.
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
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class InternationalControlledExportDetail

        ''' <summary>
        ''' Type needs TypeSpecified set True to be sent; the other members below are Strings and
        ''' travel whenever they are not Nothing.
        ''' </summary>
        Private typeField As InternationalControlledExportType

        ''' <summary>
        ''' Without this flag the export type is never written, whatever Type holds.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        Private foreignTradeZoneCodeField As String

        Private entryNumberField As String

        Private licenseOrPermitNumberField As String

        ''' <summary>
        ''' Only the calendar day of the expiration is written; any time of day is dropped.
        ''' </summary>
        Private licenseOrPermitExpirationDateField As System.DateTime

        ''' <summary>
        ''' The expiration date reaches the XML only while this flag is True. An unset date with the
        ''' flag True sends DateTime's default.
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
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property LicenseOrPermitExpirationDate() As System.DateTime
            Get
                Return Me.licenseOrPermitExpirationDateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.licenseOrPermitExpirationDateField = value
            End Set
        End Property

        '''<remarks/>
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


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EMailRecipient

        ''' <summary>
        ''' Not checked here; whatever text is given is what the serializer writes.
        ''' </summary>
        Private emailAddressField As String

        ''' <summary>
        ''' Role is an enum, so RoleSpecified decides whether it is sent.
        ''' </summary>
        Private roleField As AccessorRoleType

        ''' <summary>
        ''' Set True with Role, or the role element is left out.
        ''' </summary>
        Private roleFieldSpecified As Boolean

        ''' <summary>
        ''' OptionsRequested is written as a wrapper element named OptionsRequested, holding one
        ''' Options element per item. Nothing omits the wrapper entirely, while an empty array
        ''' writes an empty wrapper. A Nothing array and an empty array are therefore not
        ''' interchangeable here.
        ''' </summary>
        Private optionsRequestedField() As EmailOptionType

        ''' <summary>
        ''' Nothing omits the Localization element.
        ''' </summary>
        Private localizationField As Localization

        '''<remarks/>
        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set(ByVal value As String)
                Me.emailAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Role() As AccessorRoleType
            Get
                Return Me.roleField
            End Get
            Set(ByVal value As AccessorRoleType)
                Me.roleField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.roleFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>  _
        Public Property OptionsRequested() As EmailOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set(ByVal value As EmailOptionType())
                Me.optionsRequestedField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EMailLabelDetail

        Private messageField As String

        ''' <summary>
        ''' Unlike OptionsRequested on EMailRecipient, Recipients has no wrapper: each recipient
        ''' becomes its own Recipients element directly under this one. A Nothing or empty array
        ''' writes no Recipients element at all.
        ''' </summary>
        Private recipientsField() As EMailRecipient

        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        '''<remarks/>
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


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class PendingShipmentDetail

        ''' <summary>
        ''' Type, like every enum and DateTime here, travels only with its Specified flag set. The
        ''' arrays and EmailLabelDetail are omitted while Nothing.
        ''' </summary>
        Private typeField As PendingShipmentType

        ''' <summary>
        ''' Without this flag the pending shipment type is not written.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' Only the calendar day of the expiration is written.
        ''' </summary>
        Private expirationDateField As System.DateTime

        ''' <summary>
        ''' ExpirationDate reaches the XML only while this flag is True.
        ''' </summary>
        Private expirationDateFieldSpecified As Boolean

        Private emailLabelDetailField As EMailLabelDetail

        ''' <summary>
        ''' Written as a ProcessingOptions wrapper with one Options element per item. An empty array
        ''' still writes the empty wrapper.
        ''' </summary>
        Private processingOptionsField() As PendingShipmentProcessingOptionType

        ''' <summary>
        ''' The items are written as Types elements inside a RecommendedDocumentSpecification
        ''' wrapper. This is a different item name from the Options used by ProcessingOptions, so
        ''' the two arrays cannot share XML handling by name.
        ''' </summary>
        Private recommendedDocumentSpecificationField() As RecommendedDocumentType

        '''<remarks/>
        Public Property Type() As PendingShipmentType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As PendingShipmentType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExpirationDate() As System.DateTime
            Get
                Return Me.expirationDateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.expirationDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExpirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.expirationDateFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property EmailLabelDetail() As EMailLabelDetail
            Get
                Return Me.emailLabelDetailField
            End Get
            Set(ByVal value As EMailLabelDetail)
                Me.emailLabelDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>  _
        Public Property ProcessingOptions() As PendingShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set(ByVal value As PendingShipmentProcessingOptionType())
                Me.processingOptionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Types", IsNullable:=False)>  _
        Public Property RecommendedDocumentSpecification() As RecommendedDocumentType()
            Get
                Return Me.recommendedDocumentSpecificationField
            End Get
            Set(ByVal value As RecommendedDocumentType())
                Me.recommendedDocumentSpecificationField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ReturnAssociationDetail

        ''' <summary>
        ''' TrackingNumber is a String and travels whenever it is not Nothing. ShipDate needs
        ''' ShipDateSpecified.
        ''' </summary>
        Private trackingNumberField As String

        ''' <summary>
        ''' Only the calendar day is written; the time of day is dropped.
        ''' </summary>
        Private shipDateField As System.DateTime

        ''' <summary>
        ''' ShipDate reaches the XML only while this flag is True.
        ''' </summary>
        Private shipDateFieldSpecified As Boolean

        '''<remarks/>
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set(ByVal value As String)
                Me.trackingNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ShipDate() As System.DateTime
            Get
                Return Me.shipDateField
            End Get
            Set(ByVal value As System.DateTime)
                Me.shipDateField = value
            End Set
        End Property

        '''<remarks/>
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


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ReturnEMailDetail

        Private merchantPhoneNumberField As String

        ''' <summary>
        ''' Each allowed service becomes its own AllowedSpecialServices element, with no wrapper. A
        ''' Nothing or empty array writes none.
        ''' </summary>
        Private allowedSpecialServicesField() As ReturnEMailAllowedSpecialServiceType

        '''<remarks/>
        Public Property MerchantPhoneNumber() As String
            Get
                Return Me.merchantPhoneNumberField
            End Get
            Set(ByVal value As String)
                Me.merchantPhoneNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AllowedSpecialServices")>  _
        Public Property AllowedSpecialServices() As ReturnEMailAllowedSpecialServiceType()
            Get
                Return Me.allowedSpecialServicesField
            End Get
            Set(ByVal value As ReturnEMailAllowedSpecialServiceType())
                Me.allowedSpecialServicesField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Rma

        ''' <summary>
        ''' A non-Nothing Rma with Reason left as Nothing still writes an empty Rma element under
        ''' ReturnShipmentDetail.
        ''' </summary>
        Private reasonField As String

        '''<remarks/>
        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set(ByVal value As String)
                Me.reasonField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ReturnShipmentDetail

        ''' <summary>
        ''' ReturnType is sent only with ReturnTypeSpecified True. Rma, ReturnEMailDetail and
        ''' ReturnAssociation are omitted while Nothing.
        ''' </summary>
        Private returnTypeField As ReturnType

        ''' <summary>
        ''' Without this flag the return type is never written.
        ''' </summary>
        Private returnTypeFieldSpecified As Boolean

        Private rmaField As Rma

        Private returnEMailDetailField As ReturnEMailDetail

        Private returnAssociationField As ReturnAssociationDetail

        '''<remarks/>
        Public Property ReturnType() As ReturnType
            Get
                Return Me.returnTypeField
            End Get
            Set(ByVal value As ReturnType)
                Me.returnTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReturnTypeSpecified() As Boolean
            Get
                Return Me.returnTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.returnTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Rma() As Rma
            Get
                Return Me.rmaField
            End Get
            Set(ByVal value As Rma)
                Me.rmaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReturnEMailDetail() As ReturnEMailDetail
            Get
                Return Me.returnEMailDetailField
            End Get
            Set(ByVal value As ReturnEMailDetail)
                Me.returnEMailDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReturnAssociation() As ReturnAssociationDetail
            Get
                Return Me.returnAssociationField
            End Get
            Set(ByVal value As ReturnAssociationDetail)
                Me.returnAssociationField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EMailNotificationRecipient

        ''' <summary>
        ''' The recipient type and Format are enums, each gated by its own Specified flag.
        ''' EMailAddress and Localization are omitted while Nothing.
        ''' </summary>
        Private eMailNotificationRecipientTypeField As EMailNotificationRecipientType

        ''' <summary>
        ''' Set True with EMailNotificationRecipientType, or it is left out.
        ''' </summary>
        Private eMailNotificationRecipientTypeFieldSpecified As Boolean

        Private eMailAddressField As String

        ''' <summary>
        ''' Each event becomes its own NotificationEventsRequested element, with no wrapper. A
        ''' Nothing or empty array requests none.
        ''' </summary>
        Private notificationEventsRequestedField() As EMailNotificationEventType

        Private formatField As EMailNotificationFormatType

        ''' <summary>
        ''' Format reaches the XML only while this flag is True; otherwise no format element is
        ''' sent.
        ''' </summary>
        Private formatFieldSpecified As Boolean

        Private localizationField As Localization

        '''<remarks/>
        Public Property EMailNotificationRecipientType() As EMailNotificationRecipientType
            Get
                Return Me.eMailNotificationRecipientTypeField
            End Get
            Set(ByVal value As EMailNotificationRecipientType)
                Me.eMailNotificationRecipientTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EMailNotificationRecipientTypeSpecified() As Boolean
            Get
                Return Me.eMailNotificationRecipientTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.eMailNotificationRecipientTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set(ByVal value As String)
                Me.eMailAddressField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("NotificationEventsRequested")>  _
        Public Property NotificationEventsRequested() As EMailNotificationEventType()
            Get
                Return Me.notificationEventsRequestedField
            End Get
            Set(ByVal value As EMailNotificationEventType())
                Me.notificationEventsRequestedField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As EMailNotificationFormatType
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As EMailNotificationFormatType)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FormatSpecified() As Boolean
            Get
                Return Me.formatFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.formatFieldSpecified = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EMailNotificationDetail

        Private personalMessageField As String

        ''' <summary>
        ''' Each recipient becomes its own Recipients element, with no wrapper. A Nothing or empty
        ''' array writes none.
        ''' </summary>
        Private recipientsField() As EMailNotificationRecipient

        '''<remarks/>
        Public Property PersonalMessage() As String
            Get
                Return Me.personalMessageField
            End Get
            Set(ByVal value As String)
                Me.personalMessageField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Recipients")>  _
        Public Property Recipients() As EMailNotificationRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set(ByVal value As EMailNotificationRecipient())
                Me.recipientsField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class HoldAtLocationDetail

        ''' <summary>
        ''' A Nothing reference or String is omitted. LocationType and LocationNumber need their
        ''' Specified flags.
        ''' </summary>
        Private phoneNumberField As String

        Private locationContactAndAddressField As ContactAndAddress

        Private locationTypeField As FedExLocationType

        ''' <summary>
        ''' Without this flag LocationType is not written.
        ''' </summary>
        Private locationTypeFieldSpecified As Boolean

        Private locationIdField As String

        ''' <summary>
        ''' LocationNumber is an Integer, so it can never be Nothing. An unset number holds 0, and 0
        ''' is sent exactly like a chosen number once LocationNumberSpecified is True. The flag is
        ''' the only thing that keeps a number out of the request.
        ''' </summary>
        Private locationNumberField As Integer

        ''' <summary>
        ''' Set True to send LocationNumber, including when the intended number is 0.
        ''' </summary>
        Private locationNumberFieldSpecified As Boolean

        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(ByVal value As String)
                Me.phoneNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LocationContactAndAddress() As ContactAndAddress
            Get
                Return Me.locationContactAndAddressField
            End Get
            Set(ByVal value As ContactAndAddress)
                Me.locationContactAndAddressField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LocationType() As FedExLocationType
            Get
                Return Me.locationTypeField
            End Get
            Set(ByVal value As FedExLocationType)
                Me.locationTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LocationTypeSpecified() As Boolean
            Get
                Return Me.locationTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.locationTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property LocationId() As String
            Get
                Return Me.locationIdField
            End Get
            Set(ByVal value As String)
                Me.locationIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LocationNumber() As Integer
            Get
                Return Me.locationNumberField
            End Get
            Set(ByVal value As Integer)
                Me.locationNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LocationNumberSpecified() As Boolean
            Get
                Return Me.locationNumberFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.locationNumberFieldSpecified = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class DeliveryOnInvoiceAcceptanceDetail

        ''' <summary>
        ''' Both members are references; each is omitted while Nothing, and an instance with both
        ''' Nothing writes an empty element.
        ''' </summary>
        Private recipientField As Party

        Private trackingIdField As TrackingId

        '''<remarks/>
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set(ByVal value As Party)
                Me.recipientField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(ByVal value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShipmentSpecialServicesRequested

        ''' <summary>
        ''' These classes have no constructor, so every reference starts as Nothing and each Nothing
        ''' detail is left out of the XML. Nothing in this class ties a detail object to an entry in
        ''' SpecialServiceTypes, or the reverse; setting one does not set the other.
        ''' SpecialServiceTypes itself is written as repeated SpecialServiceTypes elements without a
        ''' wrapper.
        ''' </summary>
        Private specialServiceTypesField() As ShipmentSpecialServiceType

        Private codDetailField As CodDetail

        Private deliveryOnInvoiceAcceptanceDetailField As DeliveryOnInvoiceAcceptanceDetail

        Private holdAtLocationDetailField As HoldAtLocationDetail

        Private eMailNotificationDetailField As EMailNotificationDetail

        Private returnShipmentDetailField As ReturnShipmentDetail

        Private pendingShipmentDetailField As PendingShipmentDetail

        Private internationalControlledExportDetailField As InternationalControlledExportDetail

        Private internationalTrafficInArmsRegulationsDetailField As InternationalTrafficInArmsRegulationsDetail

        Private shipmentDryIceDetailField As ShipmentDryIceDetail

        Private homeDeliveryPremiumDetailField As HomeDeliveryPremiumDetail

        ''' <summary>
        ''' Unlike SpecialServiceTypes, this array is wrapped. A FlatbedTrailerDetail element holds
        ''' one Options element per item, and an empty array still writes the empty wrapper.
        ''' </summary>
        Private flatbedTrailerDetailField() As FlatbedTrailerOption

        Private freightGuaranteeDetailField As FreightGuaranteeDetail

        Private etdDetailField As EtdDetail

        Private customDeliveryWindowDetailField As CustomDeliveryWindowDetail

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As ShipmentSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set(ByVal value As ShipmentSpecialServiceType())
                Me.specialServiceTypesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set(ByVal value As CodDetail)
                Me.codDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DeliveryOnInvoiceAcceptanceDetail() As DeliveryOnInvoiceAcceptanceDetail
            Get
                Return Me.deliveryOnInvoiceAcceptanceDetailField
            End Get
            Set(ByVal value As DeliveryOnInvoiceAcceptanceDetail)
                Me.deliveryOnInvoiceAcceptanceDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HoldAtLocationDetail() As HoldAtLocationDetail
            Get
                Return Me.holdAtLocationDetailField
            End Get
            Set(ByVal value As HoldAtLocationDetail)
                Me.holdAtLocationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EMailNotificationDetail() As EMailNotificationDetail
            Get
                Return Me.eMailNotificationDetailField
            End Get
            Set(ByVal value As EMailNotificationDetail)
                Me.eMailNotificationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReturnShipmentDetail() As ReturnShipmentDetail
            Get
                Return Me.returnShipmentDetailField
            End Get
            Set(ByVal value As ReturnShipmentDetail)
                Me.returnShipmentDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PendingShipmentDetail() As PendingShipmentDetail
            Get
                Return Me.pendingShipmentDetailField
            End Get
            Set(ByVal value As PendingShipmentDetail)
                Me.pendingShipmentDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InternationalControlledExportDetail() As InternationalControlledExportDetail
            Get
                Return Me.internationalControlledExportDetailField
            End Get
            Set(ByVal value As InternationalControlledExportDetail)
                Me.internationalControlledExportDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property InternationalTrafficInArmsRegulationsDetail() As InternationalTrafficInArmsRegulationsDetail
            Get
                Return Me.internationalTrafficInArmsRegulationsDetailField
            End Get
            Set(ByVal value As InternationalTrafficInArmsRegulationsDetail)
                Me.internationalTrafficInArmsRegulationsDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ShipmentDryIceDetail() As ShipmentDryIceDetail
            Get
                Return Me.shipmentDryIceDetailField
            End Get
            Set(ByVal value As ShipmentDryIceDetail)
                Me.shipmentDryIceDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property HomeDeliveryPremiumDetail() As HomeDeliveryPremiumDetail
            Get
                Return Me.homeDeliveryPremiumDetailField
            End Get
            Set(ByVal value As HomeDeliveryPremiumDetail)
                Me.homeDeliveryPremiumDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>  _
        Public Property FlatbedTrailerDetail() As FlatbedTrailerOption()
            Get
                Return Me.flatbedTrailerDetailField
            End Get
            Set(ByVal value As FlatbedTrailerOption())
                Me.flatbedTrailerDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FreightGuaranteeDetail() As FreightGuaranteeDetail
            Get
                Return Me.freightGuaranteeDetailField
            End Get
            Set(ByVal value As FreightGuaranteeDetail)
                Me.freightGuaranteeDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EtdDetail() As EtdDetail
            Get
                Return Me.etdDetailField
            End Get
            Set(ByVal value As EtdDetail)
                Me.etdDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomDeliveryWindowDetail() As CustomDeliveryWindowDetail
            Get
                Return Me.customDeliveryWindowDetailField
            End Get
            Set(ByVal value As CustomDeliveryWindowDetail)
                Me.customDeliveryWindowDetailField = value
            End Set
        End Property
    End Class


    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShipmentVariationOptionDetail

        Private idField As String

        ''' <summary>
        ''' Each string becomes its own Values element, with no wrapper. A Nothing or empty array
        ''' writes none, and the setter keeps the caller's array rather than a copy.
        ''' </summary>
        Private valuesField() As String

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
        <System.Xml.Serialization.XmlElementAttribute("Values")>  _
        Public Property Values() As String()
            Get
                Return Me.valuesField
            End Get
            Set(ByVal value As String())
                Me.valuesField = value
            End Set
        End Property
    End Class

End Namespace
