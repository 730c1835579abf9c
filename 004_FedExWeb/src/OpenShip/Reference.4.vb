Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip
    
    ''' <summary>
    ''' Serializable lets runtime serialization copy the private fields. DebuggerStepThrough makes
    ''' the debugger step over these plain accessors. The same attributes sit on every class in this
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class EdtTaxDetail
        
        Private taxTypeField As EdtTaxType
        
        ''' <summary>
        ''' The serializer writes TaxType only while this flag is True, and sets it to True when it
        ''' reads the element. Assigning TaxType alone leaves the flag False, so the value is left
        ''' out of the outgoing XML without any error.
        ''' </summary>
        Private taxTypeFieldSpecified As Boolean
        
        Private effectiveDateField As Date
        
        Private effectiveDateFieldSpecified As Boolean
        
        Private nameField As String
        
        ''' <summary>
        ''' Reference-typed members like this one have no Specified flag. Nothing means the element
        ''' is omitted on write, and Nothing is what you get when the reply has no such element.
        ''' </summary>
        Private taxableValueField As Money
        
        Private descriptionField As String
        
        Private formulaField As String
        
        Private amountField As Money
        
        ''' <summary>
        ''' When the reply has no TaxType element, this returns the enum's default member and
        ''' TaxTypeSpecified stays False, so test the flag before trusting the value. Enum text in
        ''' the reply that matches no member of EdtTaxType makes deserialization throw
        ''' InvalidOperationException instead of skipping the element.
        ''' </summary>
        Public Property TaxType() As EdtTaxType
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer pairs it with TaxType by name,
        ''' as the member name plus "Specified", so renaming either one breaks the pairing and the
        ''' value is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxTypeSpecified() As Boolean
            Get
                Return Me.taxTypeFieldSpecified
            End Get
            Set
                Me.taxTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day as yyyy-MM-dd and drops any time of day. A
        ''' value read back always has a time of 00:00.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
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
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property TaxableValue() As Money
            Get
                Return Me.taxableValueField
            End Get
            Set
                Me.taxableValueField = value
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
        
        Public Property Formula() As String
            Get
                Return Me.formulaField
            End Get
            Set
                Me.formulaField = value
            End Set
        End Property
        
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class VariableHandlingCharges
        
        Private variableHandlingChargeField As Money
        
        Private fixedVariableHandlingChargeField As Money
        
        Private percentVariableHandlingChargeField As Money
        
        Private totalCustomerChargeField As Money
        
        Public Property VariableHandlingCharge() As Money
            Get
                Return Me.variableHandlingChargeField
            End Get
            Set
                Me.variableHandlingChargeField = value
            End Set
        End Property
        
        Public Property FixedVariableHandlingCharge() As Money
            Get
                Return Me.fixedVariableHandlingChargeField
            End Get
            Set
                Me.fixedVariableHandlingChargeField = value
            End Set
        End Property
        
        Public Property PercentVariableHandlingCharge() As Money
            Get
                Return Me.percentVariableHandlingChargeField
            End Get
            Set
                Me.percentVariableHandlingChargeField = value
            End Set
        End Property
        
        Public Property TotalCustomerCharge() As Money
            Get
                Return Me.totalCustomerChargeField
            End Get
            Set
                Me.totalCustomerChargeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedShipmentConsolidationDetail
        
        Private typeField As ConsolidationType
        
        Private typeFieldSpecified As Boolean
        
        Private roleField As ConsolidationShipmentRoleType
        
        Private roleFieldSpecified As Boolean
        
        Private completedTransborderDistributionDetailField As CompletedTransborderDistributionDetail
        
        Private associatedTrackingIdsField() As AssociatedTrackingId
        
        Public Property Type() As ConsolidationType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False means the reply had no Type element. In that case Type holds the enum default, not
        ''' a value sent by the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Role() As ConsolidationShipmentRoleType
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as TypeSpecified, but for Role.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set
                Me.roleFieldSpecified = value
            End Set
        End Property
        
        Public Property CompletedTransborderDistributionDetail() As CompletedTransborderDistributionDetail
            Get
                Return Me.completedTransborderDistributionDetailField
            End Get
            Set
                Me.completedTransborderDistributionDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes each item as its own sibling
        ''' AssociatedTrackingIds element, with no wrapping element around them. When the reply
        ''' holds none, this reads as Nothing, not as an empty array, so check for Nothing before
        ''' looping. An empty array writes no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedTrackingIds")>  _
        Public Property AssociatedTrackingIds() As AssociatedTrackingId()
            Get
                ' This returns the stored array itself, so changing its items changes this object.
                Return Me.associatedTrackingIdsField
            End Get
            Set
                Me.associatedTrackingIdsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedTransborderDistributionDetail
        
        Private deconsolidationLocationPostalCodeField As String
        
        Public Property DeconsolidationLocationPostalCode() As String
            Get
                Return Me.deconsolidationLocationPostalCodeField
            End Get
            Set
                Me.deconsolidationLocationPostalCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class AssociatedTrackingId
        
        Private typeField As AssociatedTrackingIdType
        
        Private typeFieldSpecified As Boolean
        
        Private trackingIdField As TrackingId
        
        Public Property Type() As AssociatedTrackingIdType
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedHoldAtLocationDetail
        
        Private holdingLocationField As ContactAndAddress
        
        Private holdingLocationTypeField As FedExLocationType
        
        Private holdingLocationTypeFieldSpecified As Boolean
        
        Public Property HoldingLocation() As ContactAndAddress
            Get
                Return Me.holdingLocationField
            End Get
            Set
                Me.holdingLocationField = value
            End Set
        End Property
        
        Public Property HoldingLocationType() As FedExLocationType
            Get
                Return Me.holdingLocationTypeField
            End Get
            Set
                Me.holdingLocationTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HoldingLocationTypeSpecified() As Boolean
            Get
                Return Me.holdingLocationTypeFieldSpecified
            End Get
            Set
                Me.holdingLocationTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedEtdDetail
        
        Private folderIdField As String
        
        Private uploadDocumentReferenceDetailsField() As UploadDocumentReferenceDetail
        
        Public Property FolderId() As String
            Get
                Return Me.folderIdField
            End Get
            Set
                Me.folderIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate UploadDocumentReferenceDetails element, with no
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("UploadDocumentReferenceDetails")>  _
        Public Property UploadDocumentReferenceDetails() As UploadDocumentReferenceDetail()
            Get
                Return Me.uploadDocumentReferenceDetailsField
            End Get
            Set
                Me.uploadDocumentReferenceDetailsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class UploadDocumentReferenceDetail
        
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
        ''' The schema type nonNegativeInteger has no fixed size, so the value is kept as text.
        ''' Nothing in this class checks that it holds digits or that it is 0 or more. Compare it as
        ''' a number: as text, "10" sorts before "9".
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShippingDocument
        
        Private typeField As ReturnedShippingDocumentType
        
        Private typeFieldSpecified As Boolean
        
        Private localizationsField() As Localization
        
        Private groupingField As ShippingDocumentGroupingType
        
        Private groupingFieldSpecified As Boolean
        
        Private shippingDocumentDispositionField As ShippingDocumentDispositionType
        
        Private shippingDocumentDispositionFieldSpecified As Boolean
        
        Private accessReferenceField As String
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private resolutionField As String
        
        Private copiesToPrintField As String
        
        Private partsField() As ShippingDocumentPart
        
        Public Property Type() As ReturnedShippingDocumentType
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
        ''' Each item is written as a separate Localizations element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Localizations")>  _
        Public Property Localizations() As Localization()
            Get
                Return Me.localizationsField
            End Get
            Set
                Me.localizationsField = value
            End Set
        End Property
        
        Public Property Grouping() As ShippingDocumentGroupingType
            Get
                Return Me.groupingField
            End Get
            Set
                Me.groupingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set
                Me.groupingFieldSpecified = value
            End Set
        End Property
        
        Public Property ShippingDocumentDisposition() As ShippingDocumentDispositionType
            Get
                Return Me.shippingDocumentDispositionField
            End Get
            Set
                Me.shippingDocumentDispositionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShippingDocumentDispositionSpecified() As Boolean
            Get
                Return Me.shippingDocumentDispositionFieldSpecified
            End Get
            Set
                Me.shippingDocumentDispositionFieldSpecified = value
            End Set
        End Property
        
        Public Property AccessReference() As String
            Get
                Return Me.accessReferenceField
            End Get
            Set
                Me.accessReferenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An ImageType value outside ShippingDocumentImageType makes deserialization throw, just
        ''' as any other enum member here does.
        ''' </summary>
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set
                Me.imageTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set
                Me.imageTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger kept as text with no range or digit check here. Nothing omits the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Resolution() As String
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger kept as text, so "0" is within the schema type. This class does not
        ''' check it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property CopiesToPrint() As String
            Get
                Return Me.copiesToPrintField
            End Get
            Set
                Me.copiesToPrintField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Parts")>  _
        Public Property Parts() As ShippingDocumentPart()
            Get
                Return Me.partsField
            End Get
            Set
                Me.partsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShippingDocumentPart
        
        Private documentPartSequenceNumberField As String
        
        ''' <summary>
        ''' The whole decoded image of this part is held in memory as a single array.
        ''' </summary>
        Private imageField() As Byte
        
        ''' <summary>
        ''' positiveInteger starts at 1, so "0" falls outside the schema type. The value is held as
        ''' text and this class does not check it. Parse it before ordering parts, because as text
        ''' "10" sorts before "2".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property DocumentPartSequenceNumber() As String
            Get
                Return Me.documentPartSequenceNumberField
            End Get
            Set
                Me.documentPartSequenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The bytes appear in the XML as base64 text, where every 3 bytes become 4 characters. A
        ''' 30,000-byte image is therefore 40,000 characters in the reply. Nothing means the element
        ''' is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Image() As Byte()
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class AssociatedShipmentDetail
        
        Private typeField As AssociatedShipmentType
        
        Private typeFieldSpecified As Boolean
        
        Private senderField As Party
        
        Private recipientField As Party
        
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        Private trackingIdField As TrackingId
        
        Private customerReferencesField() As CustomerReference
        
        Private shipmentOperationalDetailField As ShipmentOperationalDetail
        
        Private packageOperationalDetailField As PackageOperationalDetail
        
        Private labelField As ShippingDocument
        
        Public Property Type() As AssociatedShipmentType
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
        
        Public Property Sender() As Party
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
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
        
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                Me.trackingIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate CustomerReferences element, with no wrapper. The
        ''' property reads as Nothing when there are none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property
        
        Public Property ShipmentOperationalDetail() As ShipmentOperationalDetail
            Get
                Return Me.shipmentOperationalDetailField
            End Get
            Set
                Me.shipmentOperationalDetailField = value
            End Set
        End Property
        
        Public Property PackageOperationalDetail() As PackageOperationalDetail
            Get
                Return Me.packageOperationalDetailField
            End Get
            Set
                Me.packageOperationalDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single document. It is a separate object from any package-level label.
        ''' </summary>
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PackageOperationalDetail
        
        Private astraHandlingTextField As String
        
        Private operationalInstructionsField() As OperationalInstruction
        
        Private barcodesField As PackageBarcodes
        
        Private groundServiceCodeField As String
        
        Public Property AstraHandlingText() As String
            Get
                Return Me.astraHandlingTextField
            End Get
            Set
                Me.astraHandlingTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The items keep the element order of the reply. Their Number values are not checked for
        ''' order or for duplicates here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OperationalInstructions")>  _
        Public Property OperationalInstructions() As OperationalInstruction()
            Get
                Return Me.operationalInstructionsField
            End Get
            Set
                Me.operationalInstructionsField = value
            End Set
        End Property
        
        Public Property Barcodes() As PackageBarcodes
            Get
                Return Me.barcodesField
            End Get
            Set
                Me.barcodesField = value
            End Set
        End Property
        
        Public Property GroundServiceCode() As String
            Get
                Return Me.groundServiceCodeField
            End Get
            Set
                Me.groundServiceCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class OperationalInstruction
        
        ''' <summary>
        ''' Defaults to 0 when the reply has no Number element. NumberSpecified is what tells an
        ''' instruction numbered 0 apart from one that carries no number.
        ''' </summary>
        Private numberField As Integer
        
        Private numberFieldSpecified As Boolean
        
        Private contentField As String
        
        Public Property Number() As Integer
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberSpecified() As Boolean
            Get
                Return Me.numberFieldSpecified
            End Get
            Set
                Me.numberFieldSpecified = value
            End Set
        End Property
        
        Public Property Content() As String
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PackageBarcodes
        
        Private binaryBarcodesField() As BinaryBarcode
        
        Private stringBarcodesField() As StringBarcode
        
        ''' <summary>
        ''' Each item is written as a separate BinaryBarcodes element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BinaryBarcodes")>  _
        Public Property BinaryBarcodes() As BinaryBarcode()
            Get
                Return Me.binaryBarcodesField
            End Get
            Set
                Me.binaryBarcodesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate StringBarcodes element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StringBarcodes")>  _
        Public Property StringBarcodes() As StringBarcode()
            Get
                Return Me.stringBarcodesField
            End Get
            Set
                Me.stringBarcodesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class BinaryBarcode
        
        Private typeField As BinaryBarcodeType
        
        Private typeFieldSpecified As Boolean
        
        Private valueField() As Byte
        
        Public Property Type() As BinaryBarcodeType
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
        ''' Same base64 rule as the document image: the bytes travel as text, and Nothing means no
        ''' Value element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Value() As Byte()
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class StringBarcode
        
        Private typeField As StringBarcodeType
        
        Private typeFieldSpecified As Boolean
        
        Private valueField As String
        
        Public Property Type() As StringBarcodeType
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
        ''' Plain text, written as it stands. Unlike BinaryBarcode.Value it is not base64-encoded.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedCodDetail
        
        Private collectionAmountField As Money
        
        Private adjustmentTypeField As CodAdjustmentType
        
        Private adjustmentTypeFieldSpecified As Boolean
        
        Public Property CollectionAmount() As Money
            Get
                Return Me.collectionAmountField
            End Get
            Set
                Me.collectionAmountField = value
            End Set
        End Property
        
        Public Property AdjustmentType() As CodAdjustmentType
            Get
                Return Me.adjustmentTypeField
            End Get
            Set
                Me.adjustmentTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AdjustmentTypeSpecified() As Boolean
            Get
                Return Me.adjustmentTypeFieldSpecified
            End Get
            Set
                Me.adjustmentTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedPackageDetail
        
        Private sequenceNumberField As String
        
        Private trackingIdsField() As TrackingId
        
        Private groupNumberField As String
        
        Private oversizeClassField As OversizeClassType
        
        Private oversizeClassFieldSpecified As Boolean
        
        Private packageRatingField As PackageRating
        
        Private operationalDetailField As PackageOperationalDetail
        
        Private labelField As ShippingDocument
        
        Private packageDocumentsField() As ShippingDocument
        
        Private codReturnDetailField As CodReturnPackageDetail
        
        Private signatureOptionField As SignatureOptionType
        
        Private signatureOptionFieldSpecified As Boolean
        
        Private dryIceWeightField As Weight
        
        Private hazardousPackageDetailField As CompletedHazardousPackageDetail
        
        ''' <summary>
        ''' positiveInteger held as text, so the first valid value is "1". This class does not check
        ''' the range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate TrackingIds element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>  _
        Public Property TrackingIds() As TrackingId()
            Get
                Return Me.trackingIdsField
            End Get
            Set
                Me.trackingIdsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger held as text, so "0" is within the schema type. Parse before
        ''' comparing, because as text "10" sorts before "9".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupNumber() As String
            Get
                Return Me.groupNumberField
            End Get
            Set
                Me.groupNumberField = value
            End Set
        End Property
        
        Public Property OversizeClass() As OversizeClassType
            Get
                Return Me.oversizeClassField
            End Get
            Set
                Me.oversizeClassField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False means OversizeClass holds the enum default and was not in the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OversizeClassSpecified() As Boolean
            Get
                Return Me.oversizeClassFieldSpecified
            End Get
            Set
                Me.oversizeClassFieldSpecified = value
            End Set
        End Property
        
        Public Property PackageRating() As PackageRating
            Get
                Return Me.packageRatingField
            End Get
            Set
                Me.packageRatingField = value
            End Set
        End Property
        
        Public Property OperationalDetail() As PackageOperationalDetail
            Get
                Return Me.operationalDetailField
            End Get
            Set
                Me.operationalDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The package's own label, held apart from the PackageDocuments list.
        ''' </summary>
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate PackageDocuments element, with no wrapper. This
        ''' property reads as Nothing when there are none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PackageDocuments")>  _
        Public Property PackageDocuments() As ShippingDocument()
            Get
                Return Me.packageDocumentsField
            End Get
            Set
                Me.packageDocumentsField = value
            End Set
        End Property
        
        Public Property CodReturnDetail() As CodReturnPackageDetail
            Get
                Return Me.codReturnDetailField
            End Get
            Set
                Me.codReturnDetailField = value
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
        ''' False means SignatureOption holds the enum default and was not in the reply.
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
        
        Public Property DryIceWeight() As Weight
            Get
                Return Me.dryIceWeightField
            End Get
            Set
                Me.dryIceWeightField = value
            End Set
        End Property
        
        Public Property HazardousPackageDetail() As CompletedHazardousPackageDetail
            Get
                Return Me.hazardousPackageDetailField
            End Get
            Set
                Me.hazardousPackageDetailField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PackageRating
        
        Private actualRateTypeField As ReturnedRateType
        
        Private actualRateTypeFieldSpecified As Boolean
        
        Private effectiveNetDiscountField As Money
        
        Private packageRateDetailsField() As PackageRateDetail
        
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
        
        Public Property EffectiveNetDiscount() As Money
            Get
                Return Me.effectiveNetDiscountField
            End Get
            Set
                Me.effectiveNetDiscountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate PackageRateDetails element, with no wrapper. Items
        ''' keep the order of the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PackageRateDetails")>  _
        Public Property PackageRateDetails() As PackageRateDetail()
            Get
                Return Me.packageRateDetailsField
            End Get
            Set
                Me.packageRateDetailsField = value
            End Set
        End Property
    End Class
    
End Namespace
