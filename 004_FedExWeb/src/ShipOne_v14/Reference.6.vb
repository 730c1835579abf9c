Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipOne_v14
    
    ''' <summary>
    ''' EdtTaxDetail holds one tax line of an electronic trade document reply. TaxType and
    ''' EffectiveDate are value types and cannot be Nothing, so each has a Specified flag. Without
    ''' the flag, a missing element and a default value would read the same. The XML namespace set
    ''' in XmlType must match the one the service uses. Elements in any other namespace are skipped
    ''' while reading, so the members keep their defaults and no error is raised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EdtTaxDetail
        
        Private taxTypeField As EdtTaxType
        
        ''' <summary>
        ''' This flag records whether TaxType is on the wire. The serializer sets it True when it
        ''' reads the element. On write, TaxType is left out while this is False, even if TaxType
        ''' was assigned.
        ''' </summary>
        Private taxTypeFieldSpecified As Boolean
        
        Private effectiveDateField As Date
        
        Private effectiveDateFieldSpecified As Boolean
        
        Private nameField As String
        
        ''' <summary>
        ''' Reference members such as Money need no Specified flag. Nothing means the element is
        ''' absent, and it is left out on write.
        ''' </summary>
        Private taxableValueField As Money
        
        Private descriptionField As String
        
        Private formulaField As String
        
        Private amountField As Money
        
        Public Property TaxType() As EdtTaxType
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with TaxType by
        ''' the "Specified" suffix on the name, so renaming either property breaks the pairing.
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
        ''' DataType "date" writes only the calendar day, in yyyy-MM-dd form, and drops any time of
        ''' day. A value set to 14:30 comes back at 00:00 on the same day.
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
        
        ''' <summary>
        ''' Both EffectiveDate and this flag must be set for the date to be sent. Assigning the date
        ''' alone leaves it out of the XML.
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
        
        ''' <summary>
        ''' Formula is plain text with no structure checked here. It is not evaluated, and Amount is
        ''' not worked out from it.
        ''' </summary>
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
    
    ''' <summary>
    ''' All four members are Money references, so each is Nothing when the reply omits it. Check
    ''' each one before reading an amount. Elements are written in member order, so moving a
    ''' property changes the order in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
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
    
    ''' <summary>
    ''' HoldingLocationType has meaning only while HoldingLocationTypeSpecified is True. Otherwise
    ''' it holds the enum's zero value, which looks like a real location type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedHoldAtLocationDetail
        
        Private holdingLocationField As ContactAndAddress
        
        Private holdingLocationTypeField As FedExLocationType
        
        Private holdingLocationTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' HoldingLocation is Nothing when the reply carries no holding location.
        ''' </summary>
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
    
    ''' <summary>
    ''' This class holds the electronic trade document result: a folder ID plus the references to
    ''' uploaded documents.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
        ''' A named XmlElement on an array writes each item as a sibling
        ''' UploadDocumentReferenceDetails element, with no wrapping element. A Nothing or empty
        ''' array writes no elements. After reading a reply with none, the property can be Nothing,
        ''' so check it before looping.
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
    
    ''' <summary>
    ''' ShippingDocument describes one label or document. The image bytes are in Parts, and every
    ''' enum member here has its own Specified flag to check before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
        
        ''' <summary>
        ''' A document can come in more than one part. Each part carries its own sequence number.
        ''' </summary>
        Private partsField() As ShippingDocumentPart
        
        Public Property Type() As ReturnedShippingDocumentType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' While TypeSpecified is False, Type holds the enum's zero value and must not be trusted.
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
        
        ''' <summary>
        ''' Localizations is written as repeated sibling elements with no wrapper. It can be Nothing
        ''' after reading.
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
        ''' Resolution is kept as a String because nonNegativeInteger is an unbounded schema type.
        ''' The text must be parsed before any arithmetic, and "0" is within the allowed range.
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
        ''' CopiesToPrint is text of the same unbounded type, and "0" is allowed. A caller that
        ''' prints copies must parse the value and handle zero itself.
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
        
        ''' <summary>
        ''' Parts is written as repeated Parts elements with no wrapper. It can be Nothing when the
        ''' reply carries no image data.
        ''' </summary>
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
    
    ''' <summary>
    ''' ShippingDocumentPart is one piece of a document image together with its position number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentPart
        
        Private documentPartSequenceNumberField As String
        
        Private imageField() As Byte
        
        ''' <summary>
        ''' positiveInteger allows 1 and up. Because the value is held as text, a string sort puts
        ''' "10" before "2", so parse it to an integer before ordering parts.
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
        ''' base64Binary turns every 3 bytes into 4 characters on the wire, so a 30,000-byte image
        ''' travels as 40,000 characters. The property holds the decoded bytes.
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
    
    ''' <summary>
    ''' AssociatedShipmentDetail describes a shipment linked to this one. It carries a single Label,
    ''' not an array of documents. Type, ServiceType and PackagingType are only meaningful when
    ''' their Specified flags are True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class AssociatedShipmentDetail
        
        Private typeField As AssociatedShipmentType
        
        Private typeFieldSpecified As Boolean
        
        Private senderField As Party
        
        Private recipientField As Party
        
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' TrackingId is one object here, unlike the TrackingIds array on CompletedPackageDetail.
        ''' </summary>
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
        ''' CustomerReferences is written as repeated elements with no wrapper. It can be Nothing
        ''' after reading.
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
        ''' Label is Nothing when no label comes back for the linked shipment.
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
    
    ''' <summary>
    ''' PackageOperationalDetail holds per-package handling data. Every member is a reference or an
    ''' array, so any of them can be Nothing when the reply omits it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
        ''' OperationalInstructions is written as repeated elements with no wrapper. It can be
        ''' Nothing after reading.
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
    
    ''' <summary>
    ''' Number is an Integer, so 0 is a valid value. Only NumberSpecified tells a real 0 apart from
    ''' a missing element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class OperationalInstruction
        
        Private numberField As Integer
        
        Private numberFieldSpecified As Boolean
        
        Private contentField As String
        
        ''' <summary>
        ''' Read Number only after checking NumberSpecified. An instruction with no number reads as
        ''' 0.
        ''' </summary>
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
    
    ''' <summary>
    ''' Binary and string barcodes are kept in separate arrays, and either or both can be Nothing.
    ''' Each array is written as repeated elements with no wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class PackageBarcodes
        
        Private binaryBarcodesField() As BinaryBarcode
        
        Private stringBarcodesField() As StringBarcode
        
        <System.Xml.Serialization.XmlElementAttribute("BinaryBarcodes")>  _
        Public Property BinaryBarcodes() As BinaryBarcode()
            Get
                Return Me.binaryBarcodesField
            End Get
            Set
                Me.binaryBarcodesField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' The barcode payload here is raw bytes, not text. Type says how to interpret it only when
    ''' TypeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
        ''' Value travels as base64 text and is held decoded. Every 3 bytes on the wire take 4
        ''' characters.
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
    
    ''' <summary>
    ''' StringBarcode holds barcode content as text. Type applies only when TypeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    ''' CompletedCodDetail gives the cash-on-delivery amount for the shipment. AdjustmentType
    ''' applies only when AdjustmentTypeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    
    ''' <summary>
    ''' CompletedPackageDetail is the per-package result. Most members are references or arrays that
    ''' can be Nothing. OversizeClass and SignatureOption need their Specified flags checked before
    ''' use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
        ''' positiveInteger allows 1 and up. Held as text, "10" sorts before "2", so parse it before
        ''' ordering packages by sequence.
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
        ''' TrackingIds is written as repeated elements with no wrapper. A package can carry more
        ''' than one ID, or none, in which case it is Nothing.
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
        ''' nonNegativeInteger allows 0, so "0" is a valid group number, not a sign of absence. An
        ''' absent group reads as Nothing.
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
        ''' While this is False, OversizeClass holds the enum's zero value and does not describe the
        ''' package.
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
        
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PackageDocuments is separate from Label. Documents beyond the label arrive here as
        ''' repeated elements with no wrapper, and the array can be Nothing.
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
        
        ''' <summary>
        ''' CodReturnDetail is Nothing for packages with no cash-on-delivery return.
        ''' </summary>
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
    
    ''' <summary>
    ''' PackageRating holds the rate results for one package. ActualRateType applies only when
    ''' ActualRateTypeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
        ''' PackageRateDetails can hold several entries, each with its own RateType. It is written
        ''' as repeated elements with no wrapper and can be Nothing after reading.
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
    
    ''' <summary>
    ''' PackageRateDetail holds one rating of a package. Each weight and money total is a separate
    ''' reference and can be Nothing on its own, so check each one before use. Nothing here computes
    ''' one total from another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class PackageRateDetail
        
        Private rateTypeField As ReturnedRateType
        
        Private rateTypeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        Private billingWeightField As Weight
        
        Private dimWeightField As Weight
        
        Private oversizeWeightField As Weight
        
        Private baseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private netFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private netFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private netChargeField As Money
        
        Private totalRebatesField As Money
        
        ''' <summary>
        ''' FreightDiscounts, Rebates, Surcharges and Taxes are each written as repeated elements
        ''' with no wrapper. Each can be Nothing when the reply has no entries of that kind.
        ''' </summary>
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' RateType, RatedWeightMethod and MinimumChargeType each hold the enum's zero value while
        ''' their Specified flag is False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property BillingWeight() As Weight
            Get
                Return Me.billingWeightField
            End Get
            Set
                Me.billingWeightField = value
            End Set
        End Property
        
        Public Property DimWeight() As Weight
            Get
                Return Me.dimWeightField
            End Get
            Set
                Me.dimWeightField = value
            End Set
        End Property
        
        Public Property OversizeWeight() As Weight
            Get
                Return Me.oversizeWeightField
            End Get
            Set
                Me.oversizeWeightField = value
            End Set
        End Property
        
        Public Property BaseCharge() As Money
            Get
                Return Me.baseChargeField
            End Get
            Set
                Me.baseChargeField = value
            End Set
        End Property
        
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        Public Property NetFreight() As Money
            Get
                Return Me.netFreightField
            End Get
            Set
                Me.netFreightField = value
            End Set
        End Property
        
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        Public Property NetFedExCharge() As Money
            Get
                Return Me.netFedExChargeField
            End Get
            Set
                Me.netFedExChargeField = value
            End Set
        End Property
        
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        Public Property NetCharge() As Money
            Get
                Return Me.netChargeField
            End Get
            Set
                Me.netChargeField = value
            End Set
        End Property
        
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CodReturnPackageDetail describes the cash-on-delivery return for one package, including its
    ''' own barcodes and label.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CodReturnPackageDetail
        
        Private collectionAmountField As Money
        
        Private adjustmentTypeField As CodAdjustmentType
        
        Private adjustmentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Electronic is a Boolean, so False and a missing element read the same. Only
        ''' ElectronicSpecified tells them apart.
        ''' </summary>
        Private electronicField As Boolean
        
        Private electronicFieldSpecified As Boolean
        
        Private barcodesField As PackageBarcodes
        
        Private labelField As ShippingDocument
        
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
        
        Public Property Electronic() As Boolean
            Get
                Return Me.electronicField
            End Get
            Set
                Me.electronicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set this together with Electronic when writing. If it stays False, even an explicit True
        ''' is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ElectronicSpecified() As Boolean
            Get
                Return Me.electronicFieldSpecified
            End Get
            Set
                Me.electronicFieldSpecified = value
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
        
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
    End Class
    
End Namespace
