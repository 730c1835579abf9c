Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v14
    
    ''' <summary>
    ''' Every type in this file binds its XML elements to the rate v18 namespace. A request whose
    ''' elements carry a different namespace is not matched to these types, so all the XmlType
    ''' attributes must stay identical.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ExportDeclarationDetail
        
        ''' <summary>
        ''' A reference-type member that is Nothing is left out of the XML. So every object property
        ''' in this file is optional on the wire, and reading a response can leave it Nothing.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' XmlElement on an array writes each item as a repeated CustomerImageUsages sibling, with
        ''' no wrapper element. Nothing and an empty array both produce no elements, so the service
        ''' cannot tell them apart. When reading, a response with no such elements can leave this as
        ''' Nothing, so readers must handle Nothing as well as an empty array.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage
        
        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set
                Me.documentFormatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomDocumentDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        ''' <summary>
        ''' LabelPrintingOrientation is sent only when this flag is True. Setting the orientation
        ''' without it leaves the choice out of the request.
        ''' </summary>
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        Private labelRotationField As LabelRotationType
        
        ''' <summary>
        ''' LabelRotation follows the same rule. The rotation value is ignored on output unless
        ''' LabelRotationSpecified is True.
        ''' </summary>
        Private labelRotationFieldSpecified As Boolean
        
        ''' <summary>
        ''' SpecificationId is a String. Nothing omits the element, while an empty string still
        ''' writes an empty element.
        ''' </summary>
        Private specificationIdField As String
        
        Private customContentField As CustomLabelDetail
        
        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set
                Me.labelPrintingOrientationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set
                Me.labelRotationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set
                Me.labelRotationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecificationId() As String
            Get
                Return Me.specificationIdField
            End Get
            Set
                Me.specificationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set
                Me.customContentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CommercialInvoiceDetail
        
        ''' <summary>
        ''' The element name here is Format. ExportDeclarationDetail and CertificateOfOriginDetail
        ''' use DocumentFormat instead, so the names are not interchangeable between these classes.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' CustomerImageUsages is written as repeated siblings with no wrapper, as in the other
        ''' document detail classes.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage
        
        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CertificateOfOriginDetail
        
        ''' <summary>
        ''' The element name here is DocumentFormat. CommercialInvoiceDetail uses Format.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' The items are written as repeated CustomerImageUsages siblings. Nothing and an empty
        ''' array give the same XML.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage
        
        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set
                Me.documentFormatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentSpecification
        
        ''' <summary>
        ''' Every member of this class is optional, and members left as Nothing are omitted.
        ''' XmlSerializer writes elements in the order the properties are declared. A schema
        ''' sequence can depend on that order, so reordering declarations can change the XML sent.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType
        
        Private certificateOfOriginField As CertificateOfOriginDetail
        
        Private commercialInvoiceDetailField As CommercialInvoiceDetail
        
        ''' <summary>
        ''' Package-level and shipment-level custom documents share the CustomDocumentDetail type.
        ''' They are told apart only by their element names, CustomPackageDocumentDetail and
        ''' CustomShipmentDocumentDetail.
        ''' </summary>
        Private customPackageDocumentDetailField() As CustomDocumentDetail
        
        ''' <summary>
        ''' Items are written as repeated CustomShipmentDocumentDetail siblings with no wrapper. An
        ''' empty array and Nothing produce the same XML.
        ''' </summary>
        Private customShipmentDocumentDetailField() As CustomDocumentDetail
        
        Private exportDeclarationDetailField As ExportDeclarationDetail
        
        Private generalAgencyAgreementDetailField As GeneralAgencyAgreementDetail
        
        Private naftaCertificateOfOriginDetailField As NaftaCertificateOfOriginDetail
        
        Private op900DetailField As Op900Detail
        
        Private dangerousGoodsShippersDeclarationDetailField As DangerousGoodsShippersDeclarationDetail
        
        Private freightAddressLabelDetailField As FreightAddressLabelDetail
        
        Private returnInstructionsDetailField As ReturnInstructionsDetail
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShippingDocumentTypes")>  _
        Public Property ShippingDocumentTypes() As RequestedShippingDocumentType()
            Get
                Return Me.shippingDocumentTypesField
            End Get
            Set
                Me.shippingDocumentTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CertificateOfOrigin() As CertificateOfOriginDetail
            Get
                Return Me.certificateOfOriginField
            End Get
            Set
                Me.certificateOfOriginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommercialInvoiceDetail() As CommercialInvoiceDetail
            Get
                Return Me.commercialInvoiceDetailField
            End Get
            Set
                Me.commercialInvoiceDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomPackageDocumentDetail")>  _
        Public Property CustomPackageDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customPackageDocumentDetailField
            End Get
            Set
                Me.customPackageDocumentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomShipmentDocumentDetail")>  _
        Public Property CustomShipmentDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customShipmentDocumentDetailField
            End Get
            Set
                Me.customShipmentDocumentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportDeclarationDetail() As ExportDeclarationDetail
            Get
                Return Me.exportDeclarationDetailField
            End Get
            Set
                Me.exportDeclarationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GeneralAgencyAgreementDetail() As GeneralAgencyAgreementDetail
            Get
                Return Me.generalAgencyAgreementDetailField
            End Get
            Set
                Me.generalAgencyAgreementDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NaftaCertificateOfOriginDetail() As NaftaCertificateOfOriginDetail
            Get
                Return Me.naftaCertificateOfOriginDetailField
            End Get
            Set
                Me.naftaCertificateOfOriginDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Op900Detail() As Op900Detail
            Get
                Return Me.op900DetailField
            End Get
            Set
                Me.op900DetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DangerousGoodsShippersDeclarationDetail() As DangerousGoodsShippersDeclarationDetail
            Get
                Return Me.dangerousGoodsShippersDeclarationDetailField
            End Get
            Set
                Me.dangerousGoodsShippersDeclarationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightAddressLabelDetail() As FreightAddressLabelDetail
            Get
                Return Me.freightAddressLabelDetailField
            End Get
            Set
                Me.freightAddressLabelDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnInstructionsDetail() As ReturnInstructionsDetail
            Get
                Return Me.returnInstructionsDetailField
            End Get
            Set
                Me.returnInstructionsDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class AdditionalLabelsDetail
        
        Private typeField As AdditionalLabelsType
        
        ''' <summary>
        ''' An enum field always holds a value, and its default is the member equal to zero.
        ''' TypeSpecified decides whether Type is written at all, so a default that was never chosen
        ''' is not sent while the flag is False.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        Private countField As String
        
        '''<remarks/>
        Public Property Type() As AdditionalLabelsType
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Count() As String
            Get
                ' The schema type is nonNegativeInteger, but the property is a String, so the text
                ' is passed through as written. Supply plain decimal digits, for example "3" for
                ' three labels. Nothing omits the element.
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RegulatoryLabelContentDetail
        
        Private typeField As RegulatoryLabelType
        
        ''' <summary>
        ''' Type is omitted while this flag is False. The entry can then carry only
        ''' GenerationOptions.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' GenerationOptions items are written as repeated sibling elements with no wrapper.
        ''' </summary>
        Private generationOptionsField() As CustomerSpecifiedLabelGenerationOptionType
        
        '''<remarks/>
        Public Property Type() As RegulatoryLabelType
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
        <System.Xml.Serialization.XmlElementAttribute("GenerationOptions")>  _
        Public Property GenerationOptions() As CustomerSpecifiedLabelGenerationOptionType()
            Get
                Return Me.generationOptionsField
            End Get
            Set
                Me.generationOptionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ConfigurableLabelReferenceEntry
        
        Private zoneNumberField As String
        
        Private headerField As String
        
        Private dataFieldField As String
        
        Private literalValueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ZoneNumber() As String
            Get
                ' The schema type is positiveInteger, so zero is outside the allowed range and
                ' numbering starts at "1". The property is a String, so nothing here checks the
                ' text before it is sent.
                Return Me.zoneNumberField
            End Get
            Set
                Me.zoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Header() As String
            Get
                Return Me.headerField
            End Get
            Set
                Me.headerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DataField() As String
            Get
                Return Me.dataFieldField
            End Get
            Set
                Me.dataFieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LiteralValue() As String
            Get
                Return Me.literalValueField
            End Get
            Set
                Me.literalValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomerSpecifiedLabelDetail
        
        Private docTabContentField As DocTabContent
        
        Private customContentPositionField As RelativeVerticalPositionType
        
        ''' <summary>
        ''' CustomContentPosition is an enum paired with this flag. Without the flag, the position
        ''' is not sent even if CustomContent is set.
        ''' </summary>
        Private customContentPositionFieldSpecified As Boolean
        
        Private customContentField As CustomLabelDetail
        
        ''' <summary>
        ''' ConfigurableReferenceEntries is written as repeated siblings, one element per entry.
        ''' </summary>
        Private configurableReferenceEntriesField() As ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' MaskedData items are written as repeated MaskedData siblings with no wrapper.
        ''' </summary>
        Private maskedDataField() As LabelMaskableDataType
        
        Private secondaryBarcodeField As SecondaryBarcodeType
        
        ''' <summary>
        ''' SecondaryBarcode is sent only while SecondaryBarcodeSpecified is True.
        ''' </summary>
        Private secondaryBarcodeFieldSpecified As Boolean
        
        Private termsAndConditionsLocalizationField As Localization
        
        ''' <summary>
        ''' RegulatoryLabels and AdditionalLabels are flat repeated elements. Each entry's enum Type
        ''' still needs its own TypeSpecified to be written.
        ''' </summary>
        Private regulatoryLabelsField() As RegulatoryLabelContentDetail
        
        ''' <summary>
        ''' Each AdditionalLabels entry is its own sibling element. Its Count text must be a
        ''' non-negative integer.
        ''' </summary>
        Private additionalLabelsField() As AdditionalLabelsDetail
        
        Private airWaybillSuppressionCountField As String
        
        '''<remarks/>
        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set
                Me.docTabContentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomContentPosition() As RelativeVerticalPositionType
            Get
                Return Me.customContentPositionField
            End Get
            Set
                Me.customContentPositionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomContentPositionSpecified() As Boolean
            Get
                Return Me.customContentPositionFieldSpecified
            End Get
            Set
                Me.customContentPositionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set
                Me.customContentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ConfigurableReferenceEntries")>  _
        Public Property ConfigurableReferenceEntries() As ConfigurableLabelReferenceEntry()
            Get
                Return Me.configurableReferenceEntriesField
            End Get
            Set
                Me.configurableReferenceEntriesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MaskedData")>  _
        Public Property MaskedData() As LabelMaskableDataType()
            Get
                Return Me.maskedDataField
            End Get
            Set
                Me.maskedDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SecondaryBarcode() As SecondaryBarcodeType
            Get
                Return Me.secondaryBarcodeField
            End Get
            Set
                Me.secondaryBarcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SecondaryBarcodeSpecified() As Boolean
            Get
                Return Me.secondaryBarcodeFieldSpecified
            End Get
            Set
                Me.secondaryBarcodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TermsAndConditionsLocalization() As Localization
            Get
                Return Me.termsAndConditionsLocalizationField
            End Get
            Set
                Me.termsAndConditionsLocalizationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RegulatoryLabels")>  _
        Public Property RegulatoryLabels() As RegulatoryLabelContentDetail()
            Get
                Return Me.regulatoryLabelsField
            End Get
            Set
                Me.regulatoryLabelsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalLabels")>  _
        Public Property AdditionalLabels() As AdditionalLabelsDetail()
            Get
                Return Me.additionalLabelsField
            End Get
            Set
                Me.additionalLabelsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property AirWaybillSuppressionCount() As String
            Get
                ' This is also a nonNegativeInteger held as a String. "0" is within range, and
                ' Nothing leaves the element out.
                Return Me.airWaybillSuppressionCountField
            End Get
            Set
                Me.airWaybillSuppressionCountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class LabelSpecification
        
        Private labelFormatTypeField As LabelFormatType
        
        ''' <summary>
        ''' Each enum in LabelSpecification has its own Specified flag, and only enums whose flag is
        ''' True are written. A LabelSpecification built without setting any flag sends none of its
        ''' enum choices.
        ''' </summary>
        Private labelFormatTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' ImageType is sent only while ImageTypeSpecified is True.
        ''' </summary>
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private labelStockTypeField As LabelStockType
        
        ''' <summary>
        ''' LabelStockType is omitted until LabelStockTypeSpecified is set. Assigning the stock type
        ''' alone has no effect on the request.
        ''' </summary>
        Private labelStockTypeFieldSpecified As Boolean
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        ''' <summary>
        ''' LabelRotation in LabelSpecification is independent of the LabelRotation in
        ''' CustomDocumentDetail. Each has its own Specified flag.
        ''' </summary>
        Private labelRotationField As LabelRotationType
        
        Private labelRotationFieldSpecified As Boolean
        
        Private labelOrderField As LabelOrderType
        
        ''' <summary>
        ''' LabelOrder follows the same paired-flag rule as the other enums in this class.
        ''' </summary>
        Private labelOrderFieldSpecified As Boolean
        
        Private printedLabelOriginField As ContactAndAddress
        
        ''' <summary>
        ''' CustomerSpecifiedDetail is written as a nested element only when it is not Nothing.
        ''' </summary>
        Private customerSpecifiedDetailField As CustomerSpecifiedLabelDetail
        
        '''<remarks/>
        Public Property LabelFormatType() As LabelFormatType
            Get
                Return Me.labelFormatTypeField
            End Get
            Set
                Me.labelFormatTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelFormatTypeSpecified() As Boolean
            Get
                Return Me.labelFormatTypeFieldSpecified
            End Get
            Set
                Me.labelFormatTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set
                Me.imageTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set
                Me.imageTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelStockType() As LabelStockType
            Get
                Return Me.labelStockTypeField
            End Get
            Set
                Me.labelStockTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelStockTypeSpecified() As Boolean
            Get
                Return Me.labelStockTypeFieldSpecified
            End Get
            Set
                Me.labelStockTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set
                Me.labelPrintingOrientationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set
                Me.labelRotationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set
                Me.labelRotationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelOrder() As LabelOrderType
            Get
                Return Me.labelOrderField
            End Get
            Set
                Me.labelOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelOrderSpecified() As Boolean
            Get
                Return Me.labelOrderFieldSpecified
            End Get
            Set
                Me.labelOrderFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrintedLabelOrigin() As ContactAndAddress
            Get
                Return Me.printedLabelOriginField
            End Get
            Set
                Me.printedLabelOriginField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerSpecifiedDetail() As CustomerSpecifiedLabelDetail
            Get
                Return Me.customerSpecifiedDetailField
            End Get
            Set
                Me.customerSpecifiedDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class SmartPostShipmentDetail
        
        Private processingOptionsRequestedField() As SmartPostShipmentProcessingOptionType
        
        Private indiciaField As SmartPostIndiciaType
        
        ''' <summary>
        ''' Indicia and AncillaryEndorsement are enums, and each is sent only when its Specified
        ''' flag is True.
        ''' </summary>
        Private indiciaFieldSpecified As Boolean
        
        Private ancillaryEndorsementField As SmartPostAncillaryEndorsementType
        
        Private ancillaryEndorsementFieldSpecified As Boolean
        
        ''' <summary>
        ''' HubId and CustomerManifestId are plain strings. Nothing omits each element, while an
        ''' empty string writes an empty one.
        ''' </summary>
        Private hubIdField As String
        
        Private customerManifestIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property ProcessingOptionsRequested() As SmartPostShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsRequestedField
            End Get
            Set
                Me.processingOptionsRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Indicia() As SmartPostIndiciaType
            Get
                Return Me.indiciaField
            End Get
            Set
                Me.indiciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IndiciaSpecified() As Boolean
            Get
                Return Me.indiciaFieldSpecified
            End Get
            Set
                Me.indiciaFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AncillaryEndorsement() As SmartPostAncillaryEndorsementType
            Get
                Return Me.ancillaryEndorsementField
            End Get
            Set
                Me.ancillaryEndorsementField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AncillaryEndorsementSpecified() As Boolean
            Get
                Return Me.ancillaryEndorsementFieldSpecified
            End Get
            Set
                Me.ancillaryEndorsementFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HubId() As String
            Get
                Return Me.hubIdField
            End Get
            Set
                Me.hubIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerManifestId() As String
            Get
                Return Me.customerManifestIdField
            End Get
            Set
                Me.customerManifestIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class PickupDetail
        
        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime, and the offset follows the value's Kind.
        ''' Utc writes a Z suffix and Local writes the machine's offset. Unspecified writes no
        ''' offset, leaving the receiver to choose how to read it.
        ''' </summary>
        Private readyDateTimeField As Date
        
        ''' <summary>
        ''' ReadyDateTime is a Date, which can never be Nothing. So this flag alone decides whether
        ''' the element is sent. While it is False, the default value of midnight on 1 January of
        ''' year 1 stays out of the request. When a response is read, the serializer sets the flag
        ''' to True if the element was present.
        ''' </summary>
        Private readyDateTimeFieldSpecified As Boolean
        
        Private latestPickupDateTimeField As Date
        
        ''' <summary>
        ''' This flag works the same way as ReadyDateTimeSpecified. LatestPickupDateTime is omitted
        ''' while it is False, whatever time the field holds.
        ''' </summary>
        Private latestPickupDateTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' CourierInstructions is free text. Nothing leaves it out of the pickup detail.
        ''' </summary>
        Private courierInstructionsField As String
        
        Private requestTypeField As PickupRequestType
        
        ''' <summary>
        ''' RequestType and RequestSource each need their Specified flag set to True to be written.
        ''' </summary>
        Private requestTypeFieldSpecified As Boolean
        
        Private requestSourceField As PickupRequestSourceType
        
        Private requestSourceFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property ReadyDateTime() As Date
            Get
                Return Me.readyDateTimeField
            End Get
            Set
                Me.readyDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReadyDateTimeSpecified() As Boolean
            Get
                Return Me.readyDateTimeFieldSpecified
            End Get
            Set
                Me.readyDateTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LatestPickupDateTime() As Date
            Get
                Return Me.latestPickupDateTimeField
            End Get
            Set
                ' Setting the time does not set LatestPickupDateTimeSpecified. Both must be set
                ' for the value to be sent.
                Me.latestPickupDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LatestPickupDateTimeSpecified() As Boolean
            Get
                Return Me.latestPickupDateTimeFieldSpecified
            End Get
            Set
                Me.latestPickupDateTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CourierInstructions() As String
            Get
                Return Me.courierInstructionsField
            End Get
            Set
                Me.courierInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestType() As PickupRequestType
            Get
                Return Me.requestTypeField
            End Get
            Set
                Me.requestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTypeSpecified() As Boolean
            Get
                Return Me.requestTypeFieldSpecified
            End Get
            Set
                Me.requestTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestSource() As PickupRequestSourceType
            Get
                Return Me.requestSourceField
            End Get
            Set
                Me.requestSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestSourceSpecified() As Boolean
            Get
                Return Me.requestSourceFieldSpecified
            End Get
            Set
                Me.requestSourceFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DestinationControlDetail
        
        ''' <summary>
        ''' StatementTypes is written as repeated StatementTypes siblings, one per statement type,
        ''' with no wrapper.
        ''' </summary>
        Private statementTypesField() As DestinationControlStatementType
        
        ''' <summary>
        ''' DestinationCountries is a single String element, not a list. Any grouping of several
        ''' countries inside it is left to the text itself.
        ''' </summary>
        Private destinationCountriesField As String
        
        Private endUserField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("StatementTypes")>  _
        Public Property StatementTypes() As DestinationControlStatementType()
            Get
                Return Me.statementTypesField
            End Get
            Set
                Me.statementTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationCountries() As String
            Get
                Return Me.destinationCountriesField
            End Get
            Set
                Me.destinationCountriesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EndUser() As String
            Get
                Return Me.endUserField
            End Get
            Set
                Me.endUserField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ExportDetail
        
        Private b13AFilingOptionField As B13AFilingOptionType
        
        ''' <summary>
        ''' B13AFilingOption is an enum and is omitted unless this flag is True.
        ''' </summary>
        Private b13AFilingOptionFieldSpecified As Boolean
        
        Private exportComplianceStatementField As String
        
        Private permitNumberField As String
        
        ''' <summary>
        ''' DestinationControlDetail is nested only when not Nothing. Its own StatementTypes array
        ''' is then written flat inside it.
        ''' </summary>
        Private destinationControlDetailField As DestinationControlDetail
        
        '''<remarks/>
        Public Property B13AFilingOption() As B13AFilingOptionType
            Get
                Return Me.b13AFilingOptionField
            End Get
            Set
                Me.b13AFilingOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property B13AFilingOptionSpecified() As Boolean
            Get
                Return Me.b13AFilingOptionFieldSpecified
            End Get
            Set
                Me.b13AFilingOptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportComplianceStatement() As String
            Get
                Return Me.exportComplianceStatementField
            End Get
            Set
                Me.exportComplianceStatementField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PermitNumber() As String
            Get
                Return Me.permitNumberField
            End Get
            Set
                Me.permitNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationControlDetail() As DestinationControlDetail
            Get
                Return Me.destinationControlDetailField
            End Get
            Set
                Me.destinationControlDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class NaftaCommodityDetail
        
        Private preferenceCriterionField As NaftaPreferenceCriterionCode
        
        ''' <summary>
        ''' PreferenceCriterion, ProducerDetermination and NetCostMethod are enums. Each is written
        ''' only when its Specified flag is True.
        ''' </summary>
        Private preferenceCriterionFieldSpecified As Boolean
        
        Private producerDeterminationField As NaftaProducerDeterminationCode
        
        Private producerDeterminationFieldSpecified As Boolean
        
        ''' <summary>
        ''' ProducerId is a String and is omitted when Nothing.
        ''' </summary>
        Private producerIdField As String
        
        Private netCostMethodField As NaftaNetCostMethodCode
        
        Private netCostMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' NetCostDateRange is a reference type, written only when not Nothing. This class puts no
        ''' rule on how it relates to NetCostMethod.
        ''' </summary>
        Private netCostDateRangeField As DateRange
        
        '''<remarks/>
        Public Property PreferenceCriterion() As NaftaPreferenceCriterionCode
            Get
                Return Me.preferenceCriterionField
            End Get
            Set
                ' Assigning PreferenceCriterion does not set PreferenceCriterionSpecified. Both
                ' are needed for the value to be sent.
                Me.preferenceCriterionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PreferenceCriterionSpecified() As Boolean
            Get
                Return Me.preferenceCriterionFieldSpecified
            End Get
            Set
                Me.preferenceCriterionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProducerDetermination() As NaftaProducerDeterminationCode
            Get
                Return Me.producerDeterminationField
            End Get
            Set
                ' ProducerDetermination has the same rule: its flag must also be set for it to be
                ' sent.
                Me.producerDeterminationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProducerDeterminationSpecified() As Boolean
            Get
                Return Me.producerDeterminationFieldSpecified
            End Get
            Set
                Me.producerDeterminationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProducerId() As String
            Get
                Return Me.producerIdField
            End Get
            Set
                Me.producerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetCostMethod() As NaftaNetCostMethodCode
            Get
                Return Me.netCostMethodField
            End Get
            Set
                ' NetCostMethod likewise needs NetCostMethodSpecified set to True.
                Me.netCostMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NetCostMethodSpecified() As Boolean
            Get
                Return Me.netCostMethodFieldSpecified
            End Get
            Set
                Me.netCostMethodFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetCostDateRange() As DateRange
            Get
                Return Me.netCostDateRangeField
            End Get
            Set
                Me.netCostDateRangeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class EdtExciseCondition
        
        ''' <summary>
        ''' Category and Value are both Strings. Each is omitted when Nothing, so a condition can be
        ''' sent with only one of them.
        ''' </summary>
        Private categoryField As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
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
    Public Class Measure
        
        ''' <summary>
        ''' Quantity is a Decimal, so the value is held exactly in decimal form rather than as a
        ''' binary floating-point number.
        ''' </summary>
        Private quantityField As Decimal
        
        ''' <summary>
        ''' Quantity is only written to the XML when QuantitySpecified is True. Setting Quantity
        ''' alone leaves this flag False, so a quantity such as 2.5 would be dropped from the
        ''' request without any error. After a response is read, False with Quantity 0 means the
        ''' element was absent. It does not mean a quantity of zero.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Units is a String and is independent of QuantitySpecified. Units can be sent without a
        ''' quantity, and a quantity without units.
        ''' </summary>
        Private unitsField As String
        
        '''<remarks/>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                ' This setter does not touch QuantitySpecified. Callers must set both, or the
                ' value never reaches the service.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class
    
End Namespace
