Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v14
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class UploadDocumentReferenceDetail
		
		''' <summary>
		''' Each XxxSpecified flag pairs with a value-type property that can never be Nothing.
		''' XmlSerializer writes that element only when its flag is True, and sets the flag to True
		''' when it reads the element. Elements are written in the order the properties are declared
		''' here, so keep that order matching the schema's sequence. The XmlType namespace must stay
		''' as it is, or the elements will not match what the service expects.
		''' </summary>
		Private lineNumberField As String
		
		Private customerReferenceField As String
		
		Private descriptionField As String
		
		Private documentProducerField As UploadDocumentProducerType
		
		''' <summary>
		''' Setting DocumentProducer alone sends nothing: without this flag set to True the element
		''' is left out, and the enum's default member is never written.
		''' </summary>
		Private documentProducerFieldSpecified As Boolean
		
		Private documentTypeField As UploadDocumentType
		
		''' <summary>
		''' Same rule for DocumentType: the flag must be True for the element to appear. After
		''' reading a response, a False flag means the element was absent, not that it held the
		''' enum's first value.
		''' </summary>
		Private documentTypeFieldSpecified As Boolean
		
		Private documentIdField As String
		
		Private documentIdProducerField As UploadDocumentIdProducer
		
		''' <summary>
		''' DocumentIdProducer follows the same flag rule. DocumentId is a String, so it needs no
		''' flag and is left out when Nothing.
		''' </summary>
		Private documentIdProducerFieldSpecified As Boolean
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
		Public Property LineNumber() As String
			Get
				Return Me.lineNumberField
			End Get
			Set
				Me.lineNumberField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property CustomerReference() As String
			Get
				Return Me.customerReferenceField
			End Get
			Set
				Me.customerReferenceField = value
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
		
		'''<remarks/>
		Public Property DocumentProducer() As UploadDocumentProducerType
			Get
				Return Me.documentProducerField
			End Get
			Set
				Me.documentProducerField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DocumentProducerSpecified() As Boolean
			Get
				Return Me.documentProducerFieldSpecified
			End Get
			Set
				Me.documentProducerFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DocumentType() As UploadDocumentType
			Get
				Return Me.documentTypeField
			End Get
			Set
				Me.documentTypeField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DocumentTypeSpecified() As Boolean
			Get
				Return Me.documentTypeFieldSpecified
			End Get
			Set
				Me.documentTypeFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DocumentId() As String
			Get
				Return Me.documentIdField
			End Get
			Set
				Me.documentIdField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property DocumentIdProducer() As UploadDocumentIdProducer
			Get
				Return Me.documentIdProducerField
			End Get
			Set
				Me.documentIdProducerField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class EtdDetail
		
		''' <summary>
		''' Both arrays are written as repeated sibling elements with no wrapper element, one
		''' RequestedDocumentCopies or DocumentReferences element per item. An array that is Nothing
		''' or empty writes no element at all.
		''' </summary>
		Private requestedDocumentCopiesField() As RequestedShippingDocumentType
		
		Private documentReferencesField() As UploadDocumentReferenceDetail
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("RequestedDocumentCopies")>  _
		Public Property RequestedDocumentCopies() As RequestedShippingDocumentType()
			Get
				Return Me.requestedDocumentCopiesField
			End Get
			Set
				Me.requestedDocumentCopiesField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class FreightGuaranteeDetail
		
		Private typeField As FreightGuaranteeType
		
		''' <summary>
		''' Type is an enum, so it is sent only while TypeSpecified is True. Otherwise the receiver
		''' sees no guarantee type rather than the enum's default member.
		''' </summary>
		Private typeFieldSpecified As Boolean
		
		''' <summary>
		''' DataType "date" writes only the calendar date. Any time of day or offset held in the
		''' Date value is dropped on the wire. If DateSpecified is True but Date was never assigned,
		''' the default Date value (year 1) is sent.
		''' </summary>
		Private dateField As Date
		
		Private dateFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property Type() As FreightGuaranteeType
			Get
				Return Me.typeField
			End Get
			Set
				Me.typeField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property TypeSpecified() As Boolean
			Get
				Return Me.typeFieldSpecified
			End Get
			Set
				Me.typeFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
		Public Property [Date]() As Date
			Get
				Return Me.dateField
			End Get
			Set
				Me.dateField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HomeDeliveryPremiumDetail
		
		Private homeDeliveryPremiumTypeField As HomeDeliveryPremiumType
		
		''' <summary>
		''' Both the premium type and the date need their flags set to True to be sent. PhoneNumber
		''' is a String and is left out when Nothing.
		''' </summary>
		Private homeDeliveryPremiumTypeFieldSpecified As Boolean
		
		''' <summary>
		''' Only the date part is serialized. A time of day set here does not reach the service.
		''' </summary>
		Private dateField As Date
		
		Private dateFieldSpecified As Boolean
		
		Private phoneNumberField As String
		
		'''<remarks/>
		Public Property HomeDeliveryPremiumType() As HomeDeliveryPremiumType
			Get
				Return Me.homeDeliveryPremiumTypeField
			End Get
			Set
				Me.homeDeliveryPremiumTypeField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property HomeDeliveryPremiumTypeSpecified() As Boolean
			Get
				Return Me.homeDeliveryPremiumTypeFieldSpecified
			End Get
			Set
				Me.homeDeliveryPremiumTypeFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
		Public Property [Date]() As Date
			Get
				Return Me.dateField
			End Get
			Set
				Me.dateField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DateSpecified() As Boolean
			Get
				Return Me.dateFieldSpecified
			End Get
			Set
				Me.dateFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property PhoneNumber() As String
			Get
				Return Me.phoneNumberField
			End Get
			Set
				Me.phoneNumberField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ShipmentDryIceDetail
		
		''' <summary>
		''' PackageCount is a String because the schema type is nonNegativeInteger; use plain digits
		''' such as "2". TotalWeight is a reference type, so it is left out when Nothing and has no
		''' Specified flag.
		''' </summary>
		Private packageCountField As String
		
		Private totalWeightField As Weight
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
		Public Property PackageCount() As String
			Get
				Return Me.packageCountField
			End Get
			Set
				Me.packageCountField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property TotalWeight() As Weight
			Get
				Return Me.totalWeightField
			End Get
			Set
				Me.totalWeightField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class InternationalTrafficInArmsRegulationsDetail
		
		''' <summary>
		''' The only member is a String, so assigning an instance with LicenseOrExemptionNumber left
		''' as Nothing still writes the empty detail element.
		''' </summary>
		Private licenseOrExemptionNumberField As String
		
		'''<remarks/>
		Public Property LicenseOrExemptionNumber() As String
			Get
				Return Me.licenseOrExemptionNumberField
			End Get
			Set
				Me.licenseOrExemptionNumberField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class InternationalControlledExportDetail
		
		Private typeField As InternationalControlledExportType
		
		''' <summary>
		''' Type is written only when TypeSpecified is True. The three String members are each left
		''' out when Nothing.
		''' </summary>
		Private typeFieldSpecified As Boolean
		
		Private foreignTradeZoneCodeField As String
		
		Private entryNumberField As String
		
		Private licenseOrPermitNumberField As String
		
		''' <summary>
		''' Written as a calendar date only, and only when LicenseOrPermitExpirationDateSpecified is
		''' True. Otherwise the default Date value would never be sent as an expiry.
		''' </summary>
		Private licenseOrPermitExpirationDateField As Date
		
		Private licenseOrPermitExpirationDateFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property Type() As InternationalControlledExportType
			Get
				Return Me.typeField
			End Get
			Set
				Me.typeField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property TypeSpecified() As Boolean
			Get
				Return Me.typeFieldSpecified
			End Get
			Set
				Me.typeFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property ForeignTradeZoneCode() As String
			Get
				Return Me.foreignTradeZoneCodeField
			End Get
			Set
				Me.foreignTradeZoneCodeField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property EntryNumber() As String
			Get
				Return Me.entryNumberField
			End Get
			Set
				Me.entryNumberField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property LicenseOrPermitNumber() As String
			Get
				Return Me.licenseOrPermitNumberField
			End Get
			Set
				Me.licenseOrPermitNumberField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
		Public Property LicenseOrPermitExpirationDate() As Date
			Get
				Return Me.licenseOrPermitExpirationDateField
			End Get
			Set
				Me.licenseOrPermitExpirationDateField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class EMailRecipient
		
		Private emailAddressField As String
		
		''' <summary>
		''' Role needs RoleSpecified set to True to be sent. EmailAddress and Localization are
		''' reference types and are simply left out when Nothing.
		''' </summary>
		Private roleField As AccessorRoleType
		
		Private roleFieldSpecified As Boolean
		
		''' <summary>
		''' OptionsRequested is wrapped: an OptionsRequested element holds one Options child per
		''' item. Nothing leaves out the wrapper, while an empty array writes an empty wrapper
		''' element.
		''' </summary>
		Private optionsRequestedField() As EmailOptionType
		
		Private localizationField As Localization
		
		'''<remarks/>
		Public Property EmailAddress() As String
			Get
				Return Me.emailAddressField
			End Get
			Set
				Me.emailAddressField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Role() As AccessorRoleType
			Get
				Return Me.roleField
			End Get
			Set
				Me.roleField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property RoleSpecified() As Boolean
			Get
				Return Me.roleFieldSpecified
			End Get
			Set
				Me.roleFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
		Public Property OptionsRequested() As EmailOptionType()
			Get
				Return Me.optionsRequestedField
			End Get
			Set
				Me.optionsRequestedField = value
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
    Partial Public Class EMailLabelDetail
		
		Private messageField As String
		
		''' <summary>
		''' Recipients is written as repeated Recipients elements with no wrapper, so Nothing and an
		''' empty array both produce no recipient elements.
		''' </summary>
		Private recipientsField() As EMailRecipient
		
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class PendingShipmentDetail
		
		Private typeField As PendingShipmentType
		
		''' <summary>
		''' Type and ExpirationDate each need their flag set to True to be sent. EmailLabelDetail is
		''' left out when Nothing.
		''' </summary>
		Private typeFieldSpecified As Boolean
		
		''' <summary>
		''' Only the date part of ExpirationDate is written, so an expiry set late in a day is sent
		''' as that whole day.
		''' </summary>
		Private expirationDateField As Date
		
		Private expirationDateFieldSpecified As Boolean
		
		Private emailLabelDetailField As EMailLabelDetail
		
		''' <summary>
		''' Both arrays are wrapped, and their child names differ from the property names.
		''' ProcessingOptions holds Options children, and RecommendedDocumentSpecification holds
		''' Types children. Nothing leaves out the wrapper; an empty array writes an empty wrapper.
		''' </summary>
		Private processingOptionsField() As PendingShipmentProcessingOptionType
		
		Private recommendedDocumentSpecificationField() As RecommendedDocumentType
		
		'''<remarks/>
		Public Property Type() As PendingShipmentType
			Get
				Return Me.typeField
			End Get
			Set
				Me.typeField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property TypeSpecified() As Boolean
			Get
				Return Me.typeFieldSpecified
			End Get
			Set
				Me.typeFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
		Public Property ExpirationDate() As Date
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
		
		'''<remarks/>
		Public Property EmailLabelDetail() As EMailLabelDetail
			Get
				Return Me.emailLabelDetailField
			End Get
			Set
				Me.emailLabelDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
		Public Property ProcessingOptions() As PendingShipmentProcessingOptionType()
			Get
				Return Me.processingOptionsField
			End Get
			Set
				Me.processingOptionsField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ReturnAssociationDetail
		
		Private trackingNumberField As String
		
		''' <summary>
		''' ShipDate is sent as a calendar date and only when ShipDateSpecified is True.
		''' TrackingNumber is left out when Nothing.
		''' </summary>
		Private shipDateField As Date
		
		Private shipDateFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property TrackingNumber() As String
			Get
				Return Me.trackingNumberField
			End Get
			Set
				Me.trackingNumberField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
		Public Property ShipDate() As Date
			Get
				Return Me.shipDateField
			End Get
			Set
				Me.shipDateField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ReturnEMailDetail
		
		Private merchantPhoneNumberField As String
		
		''' <summary>
		''' AllowedSpecialServices is written as one AllowedSpecialServices element per item, with
		''' no wrapper. An empty array sends none.
		''' </summary>
		Private allowedSpecialServicesField() As ReturnEMailAllowedSpecialServiceType
		
		'''<remarks/>
		Public Property MerchantPhoneNumber() As String
			Get
				Return Me.merchantPhoneNumberField
			End Get
			Set
				Me.merchantPhoneNumberField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class Rma
		
		''' <summary>
		''' Reason is the only member. An Rma instance with Reason left as Nothing still writes an
		''' empty Rma element.
		''' </summary>
		Private reasonField As String
		
		'''<remarks/>
		Public Property Reason() As String
			Get
				Return Me.reasonField
			End Get
			Set
				Me.reasonField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ReturnShipmentDetail
		
		Private returnTypeField As ReturnType
		
		''' <summary>
		''' ReturnType is sent only while ReturnTypeSpecified is True. The three detail objects are
		''' each left out when Nothing, and setting one does not set ReturnType.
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
			Set
				Me.returnTypeField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ReturnTypeSpecified() As Boolean
			Get
				Return Me.returnTypeFieldSpecified
			End Get
			Set
				Me.returnTypeFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Rma() As Rma
			Get
				Return Me.rmaField
			End Get
			Set
				Me.rmaField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property ReturnEMailDetail() As ReturnEMailDetail
			Get
				Return Me.returnEMailDetailField
			End Get
			Set
				Me.returnEMailDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property ReturnAssociation() As ReturnAssociationDetail
			Get
				Return Me.returnAssociationField
			End Get
			Set
				Me.returnAssociationField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class EMailNotificationRecipient
		
		Private eMailNotificationRecipientTypeField As EMailNotificationRecipientType
		
		''' <summary>
		''' The recipient type and Format are enums, each sent only when its flag is True. The
		''' address, event list and localization are left out when Nothing.
		''' </summary>
		Private eMailNotificationRecipientTypeFieldSpecified As Boolean
		
		Private eMailAddressField As String
		
		''' <summary>
		''' The events are written as repeated NotificationEventsRequested elements with no wrapper.
		''' An empty array requests no events.
		''' </summary>
		Private notificationEventsRequestedField() As EMailNotificationEventType
		
		Private formatField As EMailNotificationFormatType
		
		Private formatFieldSpecified As Boolean
		
		Private localizationField As Localization
		
		'''<remarks/>
		Public Property EMailNotificationRecipientType() As EMailNotificationRecipientType
			Get
				Return Me.eMailNotificationRecipientTypeField
			End Get
			Set
				Me.eMailNotificationRecipientTypeField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property EMailNotificationRecipientTypeSpecified() As Boolean
			Get
				Return Me.eMailNotificationRecipientTypeFieldSpecified
			End Get
			Set
				Me.eMailNotificationRecipientTypeFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property EMailAddress() As String
			Get
				Return Me.eMailAddressField
			End Get
			Set
				Me.eMailAddressField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("NotificationEventsRequested")>  _
		Public Property NotificationEventsRequested() As EMailNotificationEventType()
			Get
				Return Me.notificationEventsRequestedField
			End Get
			Set
				Me.notificationEventsRequestedField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property Format() As EMailNotificationFormatType
			Get
				Return Me.formatField
			End Get
			Set
				Me.formatField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property FormatSpecified() As Boolean
			Get
				Return Me.formatFieldSpecified
			End Get
			Set
				Me.formatFieldSpecified = value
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
    Partial Public Class EMailNotificationDetail
		
		Private personalMessageField As String
		
		''' <summary>
		''' Recipients is a flat list of Recipients elements. Nothing and an empty array both
		''' produce none.
		''' </summary>
		Private recipientsField() As EMailNotificationRecipient
		
		'''<remarks/>
		Public Property PersonalMessage() As String
			Get
				Return Me.personalMessageField
			End Get
			Set
				Me.personalMessageField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HoldAtLocationDetail
		
		Private phoneNumberField As String
		
		Private locationContactAndAddressField As ContactAndAddress
		
		''' <summary>
		''' LocationType is sent only when LocationTypeSpecified is True.
		''' </summary>
		Private locationTypeField As FedExLocationType
		
		Private locationTypeFieldSpecified As Boolean
		
		Private locationIdField As String
		
		''' <summary>
		''' LocationNumber is an Integer that defaults to 0, so the flag is what tells an explicit 0
		''' apart from no number at all. Set LocationNumberSpecified to True only when a number is
		''' meant to be sent.
		''' </summary>
		Private locationNumberField As Integer
		
		Private locationNumberFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property PhoneNumber() As String
			Get
				Return Me.phoneNumberField
			End Get
			Set
				Me.phoneNumberField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property LocationContactAndAddress() As ContactAndAddress
			Get
				Return Me.locationContactAndAddressField
			End Get
			Set
				Me.locationContactAndAddressField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property LocationType() As FedExLocationType
			Get
				Return Me.locationTypeField
			End Get
			Set
				Me.locationTypeField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property LocationTypeSpecified() As Boolean
			Get
				Return Me.locationTypeFieldSpecified
			End Get
			Set
				Me.locationTypeFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property LocationId() As String
			Get
				Return Me.locationIdField
			End Get
			Set
				Me.locationIdField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property LocationNumber() As Integer
			Get
				Return Me.locationNumberField
			End Get
			Set
				Me.locationNumberField = value
			End Set
		End Property
		
		'''<remarks/>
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
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class DeliveryOnInvoiceAcceptanceDetail
		
		''' <summary>
		''' Both members are reference types with no Specified flags. Each is left out when Nothing.
		''' </summary>
		Private recipientField As Party
		
		Private trackingIdField As TrackingId
		
		'''<remarks/>
		Public Property Recipient() As Party
			Get
				Return Me.recipientField
			End Get
			Set
				Me.recipientField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property TrackingId() As TrackingId
			Get
				Return Me.trackingIdField
			End Get
			Set
				Me.trackingIdField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ShipmentSpecialServicesRequested
		
		''' <summary>
		''' SpecialServiceTypes is written as repeated SpecialServiceTypes elements with no wrapper.
		''' Each detail object below is left out when Nothing, and assigning a detail does not add
		''' anything to SpecialServiceTypes.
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
		''' FlatbedTrailerDetail is wrapped: a FlatbedTrailerDetail element holds one Options child
		''' per item. Nothing leaves out the wrapper, while an empty array writes an empty wrapper
		''' element.
		''' </summary>
		Private flatbedTrailerDetailField() As FlatbedTrailerOption
		
		Private freightGuaranteeDetailField As FreightGuaranteeDetail
		
		''' <summary>
		''' EtdDetail, FreightGuaranteeDetail and CustomDeliveryWindowDetail each have no Specified
		''' flag. Their presence in the XML depends only on whether they are Nothing.
		''' </summary>
		Private etdDetailField As EtdDetail
		
		Private customDeliveryWindowDetailField As CustomDeliveryWindowDetail
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
		Public Property SpecialServiceTypes() As ShipmentSpecialServiceType()
			Get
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
		Public Property DeliveryOnInvoiceAcceptanceDetail() As DeliveryOnInvoiceAcceptanceDetail
			Get
				Return Me.deliveryOnInvoiceAcceptanceDetailField
			End Get
			Set
				Me.deliveryOnInvoiceAcceptanceDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property HoldAtLocationDetail() As HoldAtLocationDetail
			Get
				Return Me.holdAtLocationDetailField
			End Get
			Set
				Me.holdAtLocationDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property EMailNotificationDetail() As EMailNotificationDetail
			Get
				Return Me.eMailNotificationDetailField
			End Get
			Set
				Me.eMailNotificationDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property ReturnShipmentDetail() As ReturnShipmentDetail
			Get
				Return Me.returnShipmentDetailField
			End Get
			Set
				Me.returnShipmentDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property PendingShipmentDetail() As PendingShipmentDetail
			Get
				Return Me.pendingShipmentDetailField
			End Get
			Set
				Me.pendingShipmentDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property InternationalControlledExportDetail() As InternationalControlledExportDetail
			Get
				Return Me.internationalControlledExportDetailField
			End Get
			Set
				Me.internationalControlledExportDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property InternationalTrafficInArmsRegulationsDetail() As InternationalTrafficInArmsRegulationsDetail
			Get
				Return Me.internationalTrafficInArmsRegulationsDetailField
			End Get
			Set
				Me.internationalTrafficInArmsRegulationsDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property ShipmentDryIceDetail() As ShipmentDryIceDetail
			Get
				Return Me.shipmentDryIceDetailField
			End Get
			Set
				Me.shipmentDryIceDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property HomeDeliveryPremiumDetail() As HomeDeliveryPremiumDetail
			Get
				Return Me.homeDeliveryPremiumDetailField
			End Get
			Set
				Me.homeDeliveryPremiumDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
		Public Property FlatbedTrailerDetail() As FlatbedTrailerOption()
			Get
				Return Me.flatbedTrailerDetailField
			End Get
			Set
				Me.flatbedTrailerDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property FreightGuaranteeDetail() As FreightGuaranteeDetail
			Get
				Return Me.freightGuaranteeDetailField
			End Get
			Set
				Me.freightGuaranteeDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property EtdDetail() As EtdDetail
			Get
				Return Me.etdDetailField
			End Get
			Set
				Me.etdDetailField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property CustomDeliveryWindowDetail() As CustomDeliveryWindowDetail
			Get
				Return Me.customDeliveryWindowDetailField
			End Get
			Set
				Me.customDeliveryWindowDetailField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ShipmentVariationOptionDetail
		
		Private idField As String
		
		''' <summary>
		''' Values is written as repeated Values elements beside Id, with no wrapper. An empty array
		''' sends the option with no values.
		''' </summary>
		Private valuesField() As String
		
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
