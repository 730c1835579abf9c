Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v12
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UploadDocumentReferenceDetail
        
        ''' <summary>
        ''' Class for one document reference listed in EtdDetail.DocumentReferences. Its String
        ''' members are omitted when Nothing; each enum member pairs with a ...Specified flag. The
        ''' element namespace comes from XmlTypeAttribute, not from the Visual Basic namespace the
        ''' class sits in.
        ''' </summary>
        Private lineNumberField As String
        
        Private customerReferenceField As String
        
        Private descriptionField As String
        
        Private documentProducerField As UploadDocumentProducerType
        
        Private documentProducerFieldSpecified As Boolean
        
        Private documentTypeField As UploadDocumentType
        
        Private documentTypeFieldSpecified As Boolean
        
        Private documentIdField As String
        
        Private documentIdProducerField As UploadDocumentIdProducer
        
        Private documentIdProducerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as String because the schema type nonNegativeInteger has no upper bound, so a value
        ''' too large for Long still round-trips as text. The setter stores whatever it is given.
        ''' Nothing in this class checks that the text is digits or not negative.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property LineNumber() As String
            Get
                Return Me.lineNumberField
            End Get
            Set
                Me.lineNumberField = value
            End Set
        End Property
        
        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set
                Me.customerReferenceField = value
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
        
        Public Property DocumentProducer() As UploadDocumentProducerType
            Get
                Return Me.documentProducerField
            End Get
            Set
                Me.documentProducerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer reads this flag, not DocumentProducer, to decide whether DocumentProducer
        ''' is written. An enum can never be Nothing, so while this stays False the chosen value is
        ''' silently dropped. When a response is read, the serializer sets the flag True only if the
        ''' element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentProducerSpecified() As Boolean
            Get
                Return Me.documentProducerFieldSpecified
            End Get
            Set
                Me.documentProducerFieldSpecified = value
            End Set
        End Property
        
        Public Property DocumentType() As UploadDocumentType
            Get
                Return Me.documentTypeField
            End Get
            Set
                Me.documentTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as DocumentProducerSpecified. Set this True whenever DocumentType is assigned,
        ''' or the type never reaches the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentTypeSpecified() As Boolean
            Get
                Return Me.documentTypeFieldSpecified
            End Get
            Set
                Me.documentTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property DocumentId() As String
            Get
                Return Me.documentIdField
            End Get
            Set
                Me.documentIdField = value
            End Set
        End Property
        
        Public Property DocumentIdProducer() As UploadDocumentIdProducer
            Get
                Return Me.documentIdProducerField
            End Get
            Set
                Me.documentIdProducerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule again: DocumentIdProducer is written only while this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentIdProducerSpecified() As Boolean
            Get
                Return Me.documentIdProducerFieldSpecified
            End Get
            Set
                Me.documentIdProducerFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class EtdDetail
        
        ''' <summary>
        ''' Both arrays are emitted flat under EtdDetail; see the property attributes below for the
        ''' element names.
        ''' </summary>
        Private requestedDocumentCopiesField() As RequestedShippingDocumentType
        
        Private documentReferencesField() As UploadDocumentReferenceDetail
        
        ''' <summary>
        ''' XmlElement on an array flattens it. Each entry becomes its own RequestedDocumentCopies
        ''' element directly under EtdDetail, with no wrapper. Both Nothing and an empty array write
        ''' no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RequestedDocumentCopies")>  _
        Public Property RequestedDocumentCopies() As RequestedShippingDocumentType()
            Get
                Return Me.requestedDocumentCopiesField
            End Get
            Set
                Me.requestedDocumentCopiesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry becomes a DocumentReferences element of its own. A Nothing entry inside the
        ''' array is skipped rather than written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DocumentReferences")>  _
        Public Property DocumentReferences() As UploadDocumentReferenceDetail()
            Get
                Return Me.documentReferencesField
            End Get
            Set
                Me.documentReferencesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class FreightGuaranteeDetail
        
        ''' <summary>
        ''' Both members here are value types, so both need their Specified flag set. A new
        ''' FreightGuaranteeDetail with no flags set serializes as an empty element.
        ''' </summary>
        Private typeField As FreightGuaranteeType
        
        Private typeFieldSpecified As Boolean
        
        Private dateField As Date
        
        Private dateFieldSpecified As Boolean
        
        Public Property Type() As FreightGuaranteeType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day in xsd:date form, so any time of day is
        ''' lost: 4 March 2015 at 16:30 goes out as 2015-03-04. It is written only while
        ''' DateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, the Date above is never written, even when it holds a real day.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set
                Me.dateFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HomeDeliveryPremiumDetail
        
        Private homeDeliveryPremiumTypeField As HomeDeliveryPremiumType
        
        Private homeDeliveryPremiumTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The property is named [Date] in brackets because Date is a Visual Basic keyword. The XML
        ''' element is still named Date.
        ''' </summary>
        Private dateField As Date
        
        Private dateFieldSpecified As Boolean
        
        Private phoneNumberField As String
        
        Public Property HomeDeliveryPremiumType() As HomeDeliveryPremiumType
            Get
                Return Me.homeDeliveryPremiumTypeField
            End Get
            Set
                Me.homeDeliveryPremiumTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HomeDeliveryPremiumTypeSpecified() As Boolean
            Get
                Return Me.homeDeliveryPremiumTypeFieldSpecified
            End Get
            Set
                Me.homeDeliveryPremiumTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the day part is sent, and only while DateSpecified is True. Setting PhoneNumber
        ''' alone still writes PhoneNumber.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set
                Me.dateFieldSpecified = value
            End Set
        End Property
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ShipmentDryIceDetail
        
        ''' <summary>
        ''' Class with no Specified flags: both members are reference types and are omitted when
        ''' Nothing.
        ''' </summary>
        Private packageCountField As String
        
        Private totalWeightField As Weight
        
        ''' <summary>
        ''' Same unbounded-integer-as-text rule as UploadDocumentReferenceDetail.LineNumber. The
        ''' count is not compared with anything in TotalWeight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set
                Me.packageCountField = value
            End Set
        End Property
        
        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set
                Me.totalWeightField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class InternationalTrafficInArmsRegulationsDetail
        
        Private licenseOrExemptionNumberField As String
        
        Public Property LicenseOrExemptionNumber() As String
            Get
                Return Me.licenseOrExemptionNumberField
            End Get
            Set
                Me.licenseOrExemptionNumberField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class InternationalControlledExportDetail
        
        ''' <summary>
        ''' The three String members are omitted when Nothing. Type and the expiration date each
        ''' depend on their own Specified flag.
        ''' </summary>
        Private typeField As InternationalControlledExportType
        
        Private typeFieldSpecified As Boolean
        
        Private foreignTradeZoneCodeField As String
        
        Private entryNumberField As String
        
        Private licenseOrPermitNumberField As String
        
        Private licenseOrPermitExpirationDateField As Date
        
        Private licenseOrPermitExpirationDateFieldSpecified As Boolean
        
        Public Property Type() As InternationalControlledExportType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property ForeignTradeZoneCode() As String
            Get
                Return Me.foreignTradeZoneCodeField
            End Get
            Set
                Me.foreignTradeZoneCodeField = value
            End Set
        End Property
        
        Public Property EntryNumber() As String
            Get
                Return Me.entryNumberField
            End Get
            Set
                Me.entryNumberField = value
            End Set
        End Property
        
        Public Property LicenseOrPermitNumber() As String
            Get
                Return Me.licenseOrPermitNumberField
            End Get
            Set
                Me.licenseOrPermitNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The expiration is sent as a bare day, with any time of day dropped. Setting this without
        ''' LicenseOrPermitExpirationDateSpecified sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property LicenseOrPermitExpirationDate() As Date
            Get
                Return Me.licenseOrPermitExpirationDateField
            End Get
            Set
                Me.licenseOrPermitExpirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LicenseOrPermitExpirationDateSpecified() As Boolean
            Get
                Return Me.licenseOrPermitExpirationDateFieldSpecified
            End Get
            Set
                Me.licenseOrPermitExpirationDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class EMailRecipient
        
        ''' <summary>
        ''' Class whose EmailAddress is omitted when Nothing. Role needs RoleSpecified.
        ''' OptionsRequested is wrapped, unlike the flat Recipients list that holds this type.
        ''' </summary>
        Private emailAddressField As String
        
        Private roleField As AccessorRoleType
        
        Private roleFieldSpecified As Boolean
        
        Private optionsRequestedField() As EmailOptionType
        
        Private localizationField As Localization
        
        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' XmlArrayItem wraps the list. An OptionsRequested element holds one Options child per
        ''' entry. Nothing omits the wrapper, but an empty array still writes an empty
        ''' OptionsRequested element, which is a different message from leaving it out.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property OptionsRequested() As EmailOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set
                Me.optionsRequestedField = value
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
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class EMailLabelDetail
        
        ''' <summary>
        ''' Class for the email-label part of PendingShipmentDetail. Recipients is a flat list, so
        ''' each recipient appears as a sibling Recipients element.
        ''' </summary>
        Private messageField As String
        
        Private recipientsField() As EMailRecipient
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Recipients")>  _
        Public Property Recipients() As EMailRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set
                Me.recipientsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class PendingShipmentDetail
        
        ''' <summary>
        ''' Two of these members are value types, each with a Specified flag. The two arrays are
        ''' wrapped lists whose children are named Options and Types.
        ''' </summary>
        Private typeField As PendingShipmentType
        
        Private typeFieldSpecified As Boolean
        
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        Private emailLabelDetailField As EMailLabelDetail
        
        Private processingOptionsField() As PendingShipmentProcessingOptionType
        
        Private recommendedDocumentSpecificationField() As RecommendedDocumentType
        
        Public Property Type() As PendingShipmentType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The expiration goes out as a calendar day only, and only while ExpirationDateSpecified
        ''' is True.
        ''' </summary>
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
        
        Public Property EmailLabelDetail() As EMailLabelDetail
            Get
                Return Me.emailLabelDetailField
            End Get
            Set
                Me.emailLabelDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped list with one Options child per entry. An empty array writes an empty
        ''' ProcessingOptions element; Nothing writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property ProcessingOptions() As PendingShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set
                Me.processingOptionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped list whose children are named Types, not RecommendedDocumentSpecification. An
        ''' empty array still writes the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Types", IsNullable:=false)>  _
        Public Property RecommendedDocumentSpecification() As RecommendedDocumentType()
            Get
                Return Me.recommendedDocumentSpecificationField
            End Get
            Set
                Me.recommendedDocumentSpecificationField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ReturnAssociationDetail
        
        ''' <summary>
        ''' Class for the earlier shipment a return refers to. TrackingNumber is omitted when
        ''' Nothing. ShipDate needs ShipDateSpecified and loses any time of day.
        ''' </summary>
        Private trackingNumberField As String
        
        Private shipDateField As Date
        
        Private shipDateFieldSpecified As Boolean
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ShipDate() As Date
            Get
                Return Me.shipDateField
            End Get
            Set
                Me.shipDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipDateSpecified() As Boolean
            Get
                Return Me.shipDateFieldSpecified
            End Get
            Set
                Me.shipDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ReturnEMailDetail
        
        ''' <summary>
        ''' Class whose AllowedSpecialServices is flat, with each entry its own element. Both
        ''' Nothing and an empty array send no entries.
        ''' </summary>
        Private merchantPhoneNumberField As String
        
        Private allowedSpecialServicesField() As ReturnEMailAllowedSpecialServiceType
        
        Public Property MerchantPhoneNumber() As String
            Get
                Return Me.merchantPhoneNumberField
            End Get
            Set
                Me.merchantPhoneNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("AllowedSpecialServices")>  _
        Public Property AllowedSpecialServices() As ReturnEMailAllowedSpecialServiceType()
            Get
                Return Me.allowedSpecialServicesField
            End Get
            Set
                Me.allowedSpecialServicesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class Rma
        
        Private reasonField As String
        
        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ReturnShipmentDetail
        
        ''' <summary>
        ''' ReturnType is the only member here that needs a Specified flag. The three detail objects
        ''' are omitted when Nothing, independently of ReturnType.
        ''' </summary>
        Private returnTypeField As ReturnType
        
        Private returnTypeFieldSpecified As Boolean
        
        Private rmaField As Rma
        
        Private returnEMailDetailField As ReturnEMailDetail
        
        Private returnAssociationField As ReturnAssociationDetail
        
        Public Property ReturnType() As ReturnType
            Get
                Return Me.returnTypeField
            End Get
            Set
                Me.returnTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReturnTypeSpecified() As Boolean
            Get
                Return Me.returnTypeFieldSpecified
            End Get
            Set
                Me.returnTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property Rma() As Rma
            Get
                Return Me.rmaField
            End Get
            Set
                Me.rmaField = value
            End Set
        End Property
        
        Public Property ReturnEMailDetail() As ReturnEMailDetail
            Get
                Return Me.returnEMailDetailField
            End Get
            Set
                Me.returnEMailDetailField = value
            End Set
        End Property
        
        Public Property ReturnAssociation() As ReturnAssociationDetail
            Get
                Return Me.returnAssociationField
            End Get
            Set
                Me.returnAssociationField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class EMailNotificationRecipient
        
        ''' <summary>
        ''' Class in which both enums pair with Specified flags. NotificationEventsRequested is a
        ''' flat list, so each event appears as a separate NotificationEventsRequested element.
        ''' </summary>
        Private eMailNotificationRecipientTypeField As EMailNotificationRecipientType
        
        Private eMailNotificationRecipientTypeFieldSpecified As Boolean
        
        Private eMailAddressField As String
        
        Private notificationEventsRequestedField() As EMailNotificationEventType
        
        Private formatField As EMailNotificationFormatType
        
        Private formatFieldSpecified As Boolean
        
        Private localizationField As Localization
        
        Public Property EMailNotificationRecipientType() As EMailNotificationRecipientType
            Get
                Return Me.eMailNotificationRecipientTypeField
            End Get
            Set
                Me.eMailNotificationRecipientTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EMailNotificationRecipientTypeSpecified() As Boolean
            Get
                Return Me.eMailNotificationRecipientTypeFieldSpecified
            End Get
            Set
                Me.eMailNotificationRecipientTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set
                Me.eMailAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("NotificationEventsRequested")>  _
        Public Property NotificationEventsRequested() As EMailNotificationEventType()
            Get
                Return Me.notificationEventsRequestedField
            End Get
            Set
                Me.notificationEventsRequestedField = value
            End Set
        End Property
        
        Public Property Format() As EMailNotificationFormatType
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, Format is dropped even if assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FormatSpecified() As Boolean
            Get
                Return Me.formatFieldSpecified
            End Get
            Set
                Me.formatFieldSpecified = value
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
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class EMailNotificationDetail
        
        ''' <summary>
        ''' Class whose Recipients is flat, like EMailLabelDetail.Recipients, but whose entries are
        ''' EMailNotificationRecipient rather than EMailRecipient.
        ''' </summary>
        Private personalMessageField As String
        
        Private recipientsField() As EMailNotificationRecipient
        
        Public Property PersonalMessage() As String
            Get
                Return Me.personalMessageField
            End Get
            Set
                Me.personalMessageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Recipients")>  _
        Public Property Recipients() As EMailNotificationRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set
                Me.recipientsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HoldAtLocationDetail
        
        ''' <summary>
        ''' Class in which only LocationType and LocationNumber carry Specified flags. The String
        ''' and ContactAndAddress members are omitted when Nothing.
        ''' </summary>
        Private phoneNumberField As String
        
        Private locationContactAndAddressField As ContactAndAddress
        
        Private locationTypeField As FedExLocationType
        
        Private locationTypeFieldSpecified As Boolean
        
        Private locationIdField As String
        
        Private locationNumberField As Integer
        
        Private locationNumberFieldSpecified As Boolean
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        Public Property LocationContactAndAddress() As ContactAndAddress
            Get
                Return Me.locationContactAndAddressField
            End Get
            Set
                Me.locationContactAndAddressField = value
            End Set
        End Property
        
        Public Property LocationType() As FedExLocationType
            Get
                Return Me.locationTypeField
            End Get
            Set
                Me.locationTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LocationTypeSpecified() As Boolean
            Get
                Return Me.locationTypeFieldSpecified
            End Get
            Set
                Me.locationTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property LocationId() As String
            Get
                Return Me.locationIdField
            End Get
            Set
                Me.locationIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zero, the Integer default, cannot be told apart from "not set". The number is written
        ''' only while LocationNumberSpecified is True, including when 0 is the value actually
        ''' meant.
        ''' </summary>
        Public Property LocationNumber() As Integer
            Get
                Return Me.locationNumberField
            End Get
            Set
                Me.locationNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer writes LocationNumber only while this is True, and sets it True on read
        ''' only when the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LocationNumberSpecified() As Boolean
            Get
                Return Me.locationNumberFieldSpecified
            End Get
            Set
                Me.locationNumberFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class DeliveryOnInvoiceAcceptanceDetail
        
        Private recipientField As Party
        
        Private trackingIdField As TrackingId
        
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                Me.trackingIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ShipmentSpecialServicesRequested
        
        ''' <summary>
        ''' Each detail below is written whenever it is not Nothing, and SpecialServiceTypes is
        ''' written as a separate list. Nothing in this class ties a detail to a matching entry in
        ''' that list, so keeping the two consistent is left to the caller. With no Order set on any
        ''' member, the serializer emits the elements in the order the properties are declared here,
        ''' so reordering them changes the XML.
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
        
        Private flatbedTrailerDetailField() As FlatbedTrailerOption
        
        Private freightGuaranteeDetailField As FreightGuaranteeDetail
        
        Private etdDetailField As EtdDetail
        
        Private customDeliveryWindowDetailField As CustomDeliveryWindowDetail
        
        ''' <summary>
        ''' Flat list: each service type is a separate SpecialServiceTypes element directly under
        ''' this object, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As ShipmentSpecialServiceType()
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
        
        Public Property DeliveryOnInvoiceAcceptanceDetail() As DeliveryOnInvoiceAcceptanceDetail
            Get
                Return Me.deliveryOnInvoiceAcceptanceDetailField
            End Get
            Set
                Me.deliveryOnInvoiceAcceptanceDetailField = value
            End Set
        End Property
        
        Public Property HoldAtLocationDetail() As HoldAtLocationDetail
            Get
                Return Me.holdAtLocationDetailField
            End Get
            Set
                Me.holdAtLocationDetailField = value
            End Set
        End Property
        
        Public Property EMailNotificationDetail() As EMailNotificationDetail
            Get
                Return Me.eMailNotificationDetailField
            End Get
            Set
                Me.eMailNotificationDetailField = value
            End Set
        End Property
        
        Public Property ReturnShipmentDetail() As ReturnShipmentDetail
            Get
                Return Me.returnShipmentDetailField
            End Get
            Set
                Me.returnShipmentDetailField = value
            End Set
        End Property
        
        Public Property PendingShipmentDetail() As PendingShipmentDetail
            Get
                Return Me.pendingShipmentDetailField
            End Get
            Set
                Me.pendingShipmentDetailField = value
            End Set
        End Property
        
        Public Property InternationalControlledExportDetail() As InternationalControlledExportDetail
            Get
                Return Me.internationalControlledExportDetailField
            End Get
            Set
                Me.internationalControlledExportDetailField = value
            End Set
        End Property
        
        Public Property InternationalTrafficInArmsRegulationsDetail() As InternationalTrafficInArmsRegulationsDetail
            Get
                Return Me.internationalTrafficInArmsRegulationsDetailField
            End Get
            Set
                Me.internationalTrafficInArmsRegulationsDetailField = value
            End Set
        End Property
        
        Public Property ShipmentDryIceDetail() As ShipmentDryIceDetail
            Get
                Return Me.shipmentDryIceDetailField
            End Get
            Set
                Me.shipmentDryIceDetailField = value
            End Set
        End Property
        
        Public Property HomeDeliveryPremiumDetail() As HomeDeliveryPremiumDetail
            Get
                Return Me.homeDeliveryPremiumDetailField
            End Get
            Set
                Me.homeDeliveryPremiumDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike SpecialServiceTypes, this list is wrapped: FlatbedTrailerDetail holds Options
        ''' children, and an empty array still writes the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property FlatbedTrailerDetail() As FlatbedTrailerOption()
            Get
                Return Me.flatbedTrailerDetailField
            End Get
            Set
                Me.flatbedTrailerDetailField = value
            End Set
        End Property
        
        Public Property FreightGuaranteeDetail() As FreightGuaranteeDetail
            Get
                Return Me.freightGuaranteeDetailField
            End Get
            Set
                Me.freightGuaranteeDetailField = value
            End Set
        End Property
        
        Public Property EtdDetail() As EtdDetail
            Get
                Return Me.etdDetailField
            End Get
            Set
                Me.etdDetailField = value
            End Set
        End Property
        
        Public Property CustomDeliveryWindowDetail() As CustomDeliveryWindowDetail
            Get
                Return Me.customDeliveryWindowDetailField
            End Get
            Set
                Me.customDeliveryWindowDetailField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ShipmentVariationOptionDetail
        
        ''' <summary>
        ''' Class for one named option and its candidate values. No member is a value type, so every
        ''' member is omitted when Nothing.
        ''' </summary>
        Private idField As String
        
        Private valuesField() As String
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat list of string elements, each named Values. A Nothing entry inside the array is not
        ''' written, so the count received can be lower than the array length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Values")>  _
        Public Property Values() As String()
            Get
                Return Me.valuesField
            End Get
            Set
                Me.valuesField = value
            End Set
        End Property
    End Class
    
End Namespace
