Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipService_v12

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CodAddTransportationChargesDetail

        ''' <summary>
        ''' These are optional bases for adding transportation charges to a cash-on-delivery amount.
        ''' All three members are enums sent only when their flags are set, so a fresh instance
        ''' writes an empty element. Elements are written in the order the properties are declared,
        ''' so reordering them changes the order in the request. Because the class is marked
        ''' Serializable, binary formatters copy the private fields, flags included.
        ''' </summary>
        Private rateTypeBasisField As RateTypeBasisType

        Private rateTypeBasisFieldSpecified As Boolean

        Private chargeBasisField As CodAddTransportationChargeBasisType

        Private chargeBasisFieldSpecified As Boolean

        Private chargeBasisLevelField As ChargeBasisLevelType

        Private chargeBasisLevelFieldSpecified As Boolean

        ''' <summary>
        ''' An enum field always holds a value, its first member by default, so assigning it is not
        ''' enough. RateTypeBasisSpecified must also be True or the element is left out.
        ''' </summary>
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set(ByVal value As RateTypeBasisType)
                Me.rateTypeBasisField = value
            End Set
        End Property

        ''' <summary>
        ''' This flag is excluded from the XML itself. The serializer reads it to decide whether
        ''' RateTypeBasis is written, and sets it True when the element arrives in a response. Every
        ''' ...Specified property in these types pairs with the member above it in this same way.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property

        Public Property ChargeBasis() As CodAddTransportationChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set(ByVal value As CodAddTransportationChargeBasisType)
                Me.chargeBasisField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisSpecified() As Boolean
            Get
                Return Me.chargeBasisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property

        Public Property ChargeBasisLevel() As ChargeBasisLevelType
            Get
                Return Me.chargeBasisLevelField
            End Get
            Set(ByVal value As ChargeBasisLevelType)
                Me.chargeBasisLevelField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisLevelSpecified() As Boolean
            Get
                Return Me.chargeBasisLevelFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.chargeBasisLevelFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class TrackingId

        ''' <summary>
        ''' TrackingIdType is sent only with its flag set. The three String members are omitted
        ''' while Nothing, so any mix of them can be sent.
        ''' </summary>
        Private trackingIdTypeField As TrackingIdType

        Private trackingIdTypeFieldSpecified As Boolean

        Private formIdField As String

        Private uspsApplicationIdField As String

        Private trackingNumberField As String

        Public Property TrackingIdType() As TrackingIdType
            Get
                Return Me.trackingIdTypeField
            End Get
            Set(ByVal value As TrackingIdType)
                Me.trackingIdTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TrackingIdTypeSpecified() As Boolean
            Get
                Return Me.trackingIdTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.trackingIdTypeFieldSpecified = value
            End Set
        End Property

        Public Property FormId() As String
            Get
                Return Me.formIdField
            End Get
            Set(ByVal value As String)
                Me.formIdField = value
            End Set
        End Property

        Public Property UspsApplicationId() As String
            Get
                Return Me.uspsApplicationIdField
            End Get
            Set(ByVal value As String)
                Me.uspsApplicationIdField = value
            End Set
        End Property

        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set(ByVal value As String)
                Me.trackingNumberField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class DeliveryOnInvoiceAcceptanceDetail

        ''' <summary>
        ''' Both members are class references, and Nothing leaves each element out.
        ''' </summary>
        Private recipientField As Party

        Private trackingIdField As TrackingId

        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set(ByVal value As Party)
                Me.recipientField = value
            End Set
        End Property

        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(ByVal value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class HoldAtLocationDetail

        ''' <summary>
        ''' The String and ContactAndAddress members are omitted while Nothing. LocationType is sent
        ''' only when LocationTypeSpecified is True.
        ''' </summary>
        Private phoneNumberField As String

        Private locationContactAndAddressField As ContactAndAddress

        Private locationTypeField As FedExLocationType

        Private locationTypeFieldSpecified As Boolean

        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(ByVal value As String)
                Me.phoneNumberField = value
            End Set
        End Property

        Public Property LocationContactAndAddress() As ContactAndAddress
            Get
                Return Me.locationContactAndAddressField
            End Get
            Set(ByVal value As ContactAndAddress)
                Me.locationContactAndAddressField = value
            End Set
        End Property

        Public Property LocationType() As FedExLocationType
            Get
                Return Me.locationTypeField
            End Get
            Set(ByVal value As FedExLocationType)
                Me.locationTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LocationTypeSpecified() As Boolean
            Get
                Return Me.locationTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.locationTypeFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class EMailNotificationDetail

        ''' <summary>
        ''' AggregationType needs its flag. PersonalMessage is omitted when Nothing, and Recipients
        ''' is a flat repeated element.
        ''' </summary>
        Private aggregationTypeField As EMailNotificationAggregationType

        Private aggregationTypeFieldSpecified As Boolean

        Private personalMessageField As String

        Private recipientsField() As EMailNotificationRecipient

        Public Property AggregationType() As EMailNotificationAggregationType
            Get
                Return Me.aggregationTypeField
            End Get
            Set(ByVal value As EMailNotificationAggregationType)
                Me.aggregationTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AggregationTypeSpecified() As Boolean
            Get
                Return Me.aggregationTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aggregationTypeFieldSpecified = value
            End Set
        End Property

        Public Property PersonalMessage() As String
            Get
                Return Me.personalMessageField
            End Get
            Set(ByVal value As String)
                Me.personalMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' There is no wrapper element here: each entry is written as its own Recipients element
        ''' directly inside this type. A Nothing or empty array writes no Recipients at all.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class EMailNotificationRecipient

        ''' <summary>
        ''' Only the two enum members here lack flags and are always written. The other members are
        ''' reference types omitted when Nothing.
        ''' </summary>
        Private eMailNotificationRecipientTypeField As EMailNotificationRecipientType

        Private eMailAddressField As String

        Private notificationEventsRequestedField() As EMailNotificationEventType

        Private formatField As EMailNotificationFormatType

        Private localizationField As Localization

        ''' <summary>
        ''' This is always written, since it has no Specified flag. The default is the enum's first
        ''' member.
        ''' </summary>
        Public Property EMailNotificationRecipientType() As EMailNotificationRecipientType
            Get
                Return Me.eMailNotificationRecipientTypeField
            End Get
            Set(ByVal value As EMailNotificationRecipientType)
                Me.eMailNotificationRecipientTypeField = value
            End Set
        End Property

        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set(ByVal value As String)
                Me.eMailAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry becomes a separate NotificationEventsRequested element with no enclosing
        ''' wrapper. Nothing and an empty array both produce no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NotificationEventsRequested")>  _
        Public Property NotificationEventsRequested() As EMailNotificationEventType()
            Get
                Return Me.notificationEventsRequestedField
            End Get
            Set(ByVal value As EMailNotificationEventType())
                Me.notificationEventsRequestedField = value
            End Set
        End Property

        ''' <summary>
        ''' This is written on every serialization because it has no Specified flag. An unassigned
        ''' recipient sends the enum's first format member.
        ''' </summary>
        Public Property Format() As EMailNotificationFormatType
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As EMailNotificationFormatType)
                Me.formatField = value
            End Set
        End Property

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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ReturnShipmentDetail

        ''' <summary>
        ''' ReturnType is always written. Rma, ReturnEMailDetail and ReturnAssociation are each
        ''' omitted while Nothing.
        ''' </summary>
        Private returnTypeField As ReturnType

        Private rmaField As Rma

        Private returnEMailDetailField As ReturnEMailDetail

        Private returnAssociationField As ReturnAssociationDetail

        ''' <summary>
        ''' There is no ReturnTypeSpecified partner, so this is written on every serialization. If
        ''' never assigned, it goes out as the enum's first member rather than being omitted.
        ''' </summary>
        Public Property ReturnType() As ReturnType
            Get
                Return Me.returnTypeField
            End Get
            Set(ByVal value As ReturnType)
                Me.returnTypeField = value
            End Set
        End Property

        Public Property Rma() As Rma
            Get
                Return Me.rmaField
            End Get
            Set(ByVal value As Rma)
                Me.rmaField = value
            End Set
        End Property

        Public Property ReturnEMailDetail() As ReturnEMailDetail
            Get
                Return Me.returnEMailDetailField
            End Get
            Set(ByVal value As ReturnEMailDetail)
                Me.returnEMailDetailField = value
            End Set
        End Property

        Public Property ReturnAssociation() As ReturnAssociationDetail
            Get
                Return Me.returnAssociationField
            End Get
            Set(ByVal value As ReturnAssociationDetail)
                Me.returnAssociationField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class Rma

        Private reasonField As String

        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set(ByVal value As String)
                Me.reasonField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ReturnEMailDetail

        Private merchantPhoneNumberField As String

        Private allowedSpecialServicesField() As ReturnEMailAllowedSpecialServiceType

        Public Property MerchantPhoneNumber() As String
            Get
                Return Me.merchantPhoneNumberField
            End Get
            Set(ByVal value As String)
                Me.merchantPhoneNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry is written as its own AllowedSpecialServices element, unwrapped. An empty
        ''' array and Nothing give the same output.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ReturnAssociationDetail

        Private trackingNumberField As String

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
        ''' This is written as an XML date, so only the calendar day is sent and any time of day in
        ''' the value is dropped. ShipDateSpecified must be True for the element to appear.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class PendingShipmentDetail

        ''' <summary>
        ''' The only optional value-type member here is ExpirationDate, which has a flag. Type is
        ''' always sent. The class mixes two array forms: wrapped lists for processing options and
        ''' recommended documents, and a flat repeated element for document references.
        ''' </summary>
        Private typeField As PendingShipmentType

        Private expirationDateField As Date

        Private expirationDateFieldSpecified As Boolean

        Private emailLabelDetailField As EMailLabelDetail

        Private processingOptionsField() As PendingShipmentProcessingOptionType

        Private recommendedDocumentSpecificationField() As RecommendedDocumentType

        Private documentReferencesField() As UploadDocumentReferenceDetail

        ''' <summary>
        ''' There is no Specified partner, so this is always written. An unassigned instance sends
        ''' the enum's first member.
        ''' </summary>
        Public Property Type() As PendingShipmentType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As PendingShipmentType)
                Me.typeField = value
            End Set
        End Property

        ''' <summary>
        ''' Only the day part goes out as an XML date; the time of day is lost. The element is
        ''' omitted unless ExpirationDateSpecified is True.
        ''' </summary>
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
        ''' This serializes as a ProcessingOptions wrapper holding one Options element per entry. A
        ''' Nothing array omits the wrapper, while an empty array writes the wrapper with no
        ''' children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property ProcessingOptions() As PendingShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set(ByVal value As PendingShipmentProcessingOptionType())
                Me.processingOptionsField = value
            End Set
        End Property

        ''' <summary>
        ''' This is written as a RecommendedDocumentSpecification wrapper with one Types element per
        ''' entry. Nothing omits the wrapper entirely; an empty array still writes it empty.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Types", IsNullable:=false)>  _
        Public Property RecommendedDocumentSpecification() As RecommendedDocumentType()
            Get
                Return Me.recommendedDocumentSpecificationField
            End Get
            Set(ByVal value As RecommendedDocumentType())
                Me.recommendedDocumentSpecificationField = value
            End Set
        End Property

        ''' <summary>
        ''' This is flat: one DocumentReferences element per entry and no wrapper. That differs from
        ''' the two wrapped arrays above it in this class.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class EMailLabelDetail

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
        ''' Each entry becomes a Recipients element directly in this type, with no wrapper.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class EMailRecipient

        ''' <summary>
        ''' Role needs RoleSpecified to be sent. EmailAddress and Localization are omitted while
        ''' Nothing.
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
        ''' This is written as an OptionsRequested wrapper containing an Options element per entry.
        ''' Nothing omits the wrapper, and an empty array leaves an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property OptionsRequested() As EmailOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set(ByVal value As EmailOptionType())
                Me.optionsRequestedField = value
            End Set
        End Property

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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class UploadDocumentReferenceDetail

        ''' <summary>
        ''' Each of the three enum members here has its own flag. The String members are omitted
        ''' while Nothing.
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
        ''' This is text typed as an XML nonNegativeInteger, so it takes digits only, from "0" up.
        ''' An Integer assigned here under Option Strict Off becomes its decimal text, for example 2
        ''' becomes "2".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property LineNumber() As String
            Get
                Return Me.lineNumberField
            End Get
            Set(ByVal value As String)
                Me.lineNumberField = value
            End Set
        End Property

        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set(ByVal value As String)
                Me.customerReferenceField = value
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

        Public Property DocumentProducer() As UploadDocumentProducerType
            Get
                Return Me.documentProducerField
            End Get
            Set(ByVal value As UploadDocumentProducerType)
                Me.documentProducerField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentProducerSpecified() As Boolean
            Get
                Return Me.documentProducerFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.documentProducerFieldSpecified = value
            End Set
        End Property

        Public Property DocumentType() As UploadDocumentType
            Get
                Return Me.documentTypeField
            End Get
            Set(ByVal value As UploadDocumentType)
                Me.documentTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentTypeSpecified() As Boolean
            Get
                Return Me.documentTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.documentTypeFieldSpecified = value
            End Set
        End Property

        Public Property DocumentId() As String
            Get
                Return Me.documentIdField
            End Get
            Set(ByVal value As String)
                Me.documentIdField = value
            End Set
        End Property

        Public Property DocumentIdProducer() As UploadDocumentIdProducer
            Get
                Return Me.documentIdProducerField
            End Get
            Set(ByVal value As UploadDocumentIdProducer)
                Me.documentIdProducerField = value
            End Set
        End Property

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class InternationalControlledExportDetail

        Private typeField As InternationalControlledExportType

        Private foreignTradeZoneCodeField As String

        Private entryNumberField As String

        Private licenseOrPermitNumberField As String

        Private licenseOrPermitExpirationDateField As Date

        Private licenseOrPermitExpirationDateFieldSpecified As Boolean

        ''' <summary>
        ''' This is always written because it has no Specified flag. If left unassigned, the enum's
        ''' first member is sent as the export type.
        ''' </summary>
        Public Property Type() As InternationalControlledExportType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As InternationalControlledExportType)
                Me.typeField = value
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

        ''' <summary>
        ''' This is sent as an XML date without its time of day, and only when
        ''' LicenseOrPermitExpirationDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property LicenseOrPermitExpirationDate() As Date
            Get
                Return Me.licenseOrPermitExpirationDateField
            End Get
            Set(ByVal value As Date)
                Me.licenseOrPermitExpirationDateField = value
            End Set
        End Property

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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class InternationalTrafficInArmsRegulationsDetail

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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipmentDryIceDetail

        ''' <summary>
        ''' Both members are reference types, so a fresh instance writes an empty element.
        ''' </summary>
        Private packageCountField As String

        Private totalWeightField As Weight

        ''' <summary>
        ''' This is written as an XML nonNegativeInteger held as text, so "0" and up, digits only.
        ''' With Option Strict Off an Integer assigned here becomes its decimal text, so 3 is stored
        ''' as "3". The element is omitted while this is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class HomeDeliveryPremiumDetail

        Private homeDeliveryPremiumTypeField As HomeDeliveryPremiumType

        Private dateField As Date

        Private dateFieldSpecified As Boolean

        Private phoneNumberField As String

        ''' <summary>
        ''' There is no Specified flag here, so this is always sent. The enum's first member goes
        ''' out when nothing was assigned.
        ''' </summary>
        Public Property HomeDeliveryPremiumType() As HomeDeliveryPremiumType
            Get
                Return Me.homeDeliveryPremiumTypeField
            End Get
            Set(ByVal value As HomeDeliveryPremiumType)
                Me.homeDeliveryPremiumTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' The name is bracketed because Date is a Visual Basic keyword; the element name stays
        ''' Date. Only the day is sent, and only with DateSpecified set to True.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class FreightGuaranteeDetail

        ''' <summary>
        ''' Type and Date are each optional and each needs its own flag. A fresh instance therefore
        ''' writes an empty element.
        ''' </summary>
        Private typeField As FreightGuaranteeType

        Private typeFieldSpecified As Boolean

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
        ''' Bracketed as a keyword, but the element is still named Date. It is written as a day
        ''' without a time, and only when DateSpecified is True.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class EtdDetail

        Private requestedDocumentCopiesField() As RequestedShippingDocumentType

        Private documentReferencesField() As UploadDocumentReferenceDetail

        ''' <summary>
        ''' Each entry is written as its own RequestedDocumentCopies element, with no wrapper.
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
        ''' This is flat like the array above it, so an empty array and Nothing serialize
        ''' identically.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CustomDeliveryWindowDetail

        ''' <summary>
        ''' RequestTime, RequestRange and RequestDate are independent optionals. Setting one does
        ''' not clear another, so any still flagged or non-Nothing is sent alongside it.
        ''' </summary>
        Private typeField As CustomDeliveryWindowType

        Private typeFieldSpecified As Boolean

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
        ''' This is written as an XML time, so only the time of day is sent and the day part of this
        ''' Date is not part of the element. RequestTimeSpecified must be True as well.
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
        ''' This is a class reference and needs no flag, because Nothing omits the element.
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
        ''' Only the calendar day is written, and only with RequestDateSpecified set to True.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class DateRange

        ''' <summary>
        ''' Each end is optional on its own. For example, a range with only BeginsSpecified set
        ''' writes just a Begins element.
        ''' </summary>
        Private beginsField As Date

        Private beginsFieldSpecified As Boolean

        Private endsField As Date

        Private endsFieldSpecified As Boolean

        ''' <summary>
        ''' Only the day is written, and only when BeginsSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Begins() As Date
            Get
                Return Me.beginsField
            End Get
            Set(ByVal value As Date)
                Me.beginsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BeginsSpecified() As Boolean
            Get
                Return Me.beginsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.beginsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Only the day is written, and only when EndsSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Ends() As Date
            Get
                Return Me.endsField
            End Get
            Set(ByVal value As Date)
                Me.endsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EndsSpecified() As Boolean
            Get
                Return Me.endsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.endsFieldSpecified = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ExpressFreightDetail

        ''' <summary>
        ''' PackingListEnclosed is the only value type here and relies on its flag. The two String
        ''' members are omitted while Nothing.
        ''' </summary>
        Private packingListEnclosedField As Boolean

        Private packingListEnclosedFieldSpecified As Boolean

        Private shippersLoadAndCountField As String

        Private bookingConfirmationNumberField As String

        ''' <summary>
        ''' A plain Boolean can't tell False from unset, so the element is written only when
        ''' PackingListEnclosedSpecified is True. Setting this to True without the flag sends
        ''' nothing. Sending an explicit False also needs the flag set to True.
        ''' </summary>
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
        ''' This is a String but is written as an XML positiveInteger, so it must hold digits for a
        ''' value of at least 1, for example "12". "0", a sign, spaces or a decimal point don't fit
        ''' that type. This class does not check the text before it goes out.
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

        Public Property BookingConfirmationNumber() As String
            Get
                Return Me.bookingConfirmationNumberField
            End Get
            Set(ByVal value As String)
                Me.bookingConfirmationNumberField = value
            End Set
        End Property
    End Class
End Namespace
