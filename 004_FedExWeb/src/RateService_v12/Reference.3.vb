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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ExportDeclarationDetail
        
        ''' <summary>
        ''' Property names become element names. This class and CertificateOfOriginDetail use
        ''' DocumentFormat, while CommercialInvoiceDetail and CustomDocumentDetail use Format, so
        ''' renaming any of them changes the request the service receives.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' XmlElement on this array writes each entry as a repeated CustomerImageUsages element
        ''' beside the others, with no wrapper. Nothing and an empty array both write no elements,
        ''' so the service cannot tell them apart. Duplicate entries are written as many times as
        ''' they occur.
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
    Partial Public Class CustomDocumentDetail
        
        ''' <summary>
        ''' XmlType places every class in this file in the rate service's namespace, and the
        ''' serializer qualifies their elements with it. If it changed, the elements would no longer
        ''' match the service's schema. DebuggerStepThrough makes step-into pass over the accessors
        ''' of these classes.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        ''' <summary>
        ''' Each FieldSpecified Boolean pairs with the enum field just above it. An enum field
        ''' starts at its zero member, so the serializer writes LabelPrintingOrientation and
        ''' LabelRotation only when the matching Specified property is True. If the flag is left
        ''' False, the chosen value is dropped from the request without any error.
        ''' </summary>
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        Private labelRotationField As LabelRotationType
        
        Private labelRotationFieldSpecified As Boolean
        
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
                ' The Specified properties carry XmlIgnore, so they never become elements of their
                ' own. The serializer reads them only to decide whether the paired value is
                ' written.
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
    Partial Public Class CommercialInvoiceDetail
        
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' CustomerImageUsages here is flattened like the others: one element per entry, and none
        ''' for Nothing or an empty array.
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
    Partial Public Class CertificateOfOriginDetail
        
        Private documentFormatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' CustomerImageUsages follows the same flattened rule, so an empty array sends nothing.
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
    Partial Public Class ShippingDocumentSpecification
        
        ''' <summary>
        ''' Every detail member here is a reference type or an array, so a document's detail is left
        ''' out of the request just by leaving it Nothing; no Specified flags are involved. The
        ''' serializer writes members in the order declared here, so reordering them changes the
        ''' element order in the request.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType
        
        Private certificateOfOriginField As CertificateOfOriginDetail
        
        Private commercialInvoiceDetailField As CommercialInvoiceDetail
        
        ''' <summary>
        ''' CustomPackageDocumentDetail and CustomShipmentDocumentDetail share the
        ''' CustomDocumentDetail type and differ only by element name. This class accepts an entry
        ''' in either array, so the caller must choose the right one.
        ''' </summary>
        Private customPackageDocumentDetailField() As CustomDocumentDetail
        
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
                ' The property has the same name as its type, CommercialInvoiceDetail. Visual
                ' Basic allows this, and the element name follows the property.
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
    Partial Public Class AdditionalLabelsDetail
        
        ''' <summary>
        ''' Type and Count are independent. Count is written whenever it is not Nothing, even when
        ''' TypeSpecified is False.
        ''' </summary>
        Private typeField As AdditionalLabelsType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Count is a String marked as nonNegativeInteger, so its text must be whole digits with no
        ''' sign, such as "0" or "3". Under Option Strict Off, Count = 3 also compiles and stores
        ''' "3". Because Count is a reference type it needs no Specified flag: Nothing leaves the
        ''' element out.
        ''' </summary>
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
    Partial Public Class RegulatoryLabelContentDetail
        
        ''' <summary>
        ''' Type is written only when TypeSpecified is True. GenerationOptions is flattened into
        ''' repeated GenerationOptions elements, so an entry can carry options with no type, or a
        ''' type with no options.
        ''' </summary>
        Private typeField As RegulatoryLabelType
        
        Private typeFieldSpecified As Boolean
        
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
    Partial Public Class ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' ZoneNumber is marked positiveInteger, so "1" is the smallest allowed text. Unlike Count,
        ''' "0" falls outside the range.
        ''' </summary>
        Private zoneNumberField As String
        
        Private headerField As String
        
        Private dataFieldField As String
        
        Private literalValueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ZoneNumber() As String
            Get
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
    Partial Public Class CustomerSpecifiedLabelDetail
        
        ''' <summary>
        ''' CustomContentPosition and SecondaryBarcode are the only members here that need Specified
        ''' flags. Every other member is a reference type or array and is left out when Nothing.
        ''' </summary>
        Private docTabContentField As DocTabContent
        
        Private customContentPositionField As RelativeVerticalPositionType
        
        Private customContentPositionFieldSpecified As Boolean
        
        Private customContentField As CustomLabelDetail
        
        Private configurableReferenceEntriesField() As ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' MaskedData is flattened: each enum entry becomes its own MaskedData element. Duplicate
        ''' entries are written twice.
        ''' </summary>
        Private maskedDataField() As LabelMaskableDataType
        
        Private secondaryBarcodeField As SecondaryBarcodeType
        
        Private secondaryBarcodeFieldSpecified As Boolean
        
        ''' <summary>
        ''' TermsAndConditionsLocalization is a reference type, left out while Nothing.
        ''' </summary>
        Private termsAndConditionsLocalizationField As Localization
        
        ''' <summary>
        ''' RegulatoryLabels and AdditionalLabels are flattened in the same way. An entry whose own
        ''' Type flag is False is still written, but it has no Type element.
        ''' </summary>
        Private regulatoryLabelsField() As RegulatoryLabelContentDetail
        
        Private additionalLabelsField() As AdditionalLabelsDetail
        
        ''' <summary>
        ''' AirWaybillSuppressionCount follows the same rule as Count: non-negative whole-number
        ''' text such as "0" or "2". Nothing leaves the element out.
        ''' </summary>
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
    Partial Public Class LabelSpecification
        
        ''' <summary>
        ''' LabelSpecification holds six enum-and-flag pairs. All six are left out until their
        ''' Specified property is set, so a new LabelSpecification sends none of its enum choices.
        ''' PrintedLabelOrigin and CustomerSpecifiedDetail are left out while Nothing.
        ''' </summary>
        Private labelFormatTypeField As LabelFormatType
        
        Private labelFormatTypeFieldSpecified As Boolean
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private labelStockTypeField As LabelStockType
        
        Private labelStockTypeFieldSpecified As Boolean
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        Private labelRotationField As LabelRotationType
        
        Private labelRotationFieldSpecified As Boolean
        
        Private labelOrderField As LabelOrderType
        
        Private labelOrderFieldSpecified As Boolean
        
        ''' <summary>
        ''' PrintedLabelOrigin is a ContactAndAddress written as a nested element whenever it is not
        ''' Nothing. No flag governs it.
        ''' </summary>
        Private printedLabelOriginField As ContactAndAddress
        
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
    Partial Public Class SmartPostShipmentDetail
        
        ''' <summary>
        ''' Unlike the flattened arrays elsewhere, this array is written inside a
        ''' ProcessingOptionsRequested wrapper element, with one Options child per entry. An empty
        ''' array still writes the empty wrapper, while Nothing leaves the wrapper out. Both the
        ''' wrapper name and the "Options" item name must match what the service expects.
        ''' </summary>
        Private processingOptionsRequestedField() As SmartPostShipmentProcessingOptionType
        
        ''' <summary>
        ''' Indicia and AncillaryEndorsement each need their own flag. A SmartPostShipmentDetail
        ''' with neither flag set and no strings sends only ProcessingOptionsRequested, if that
        ''' array is set.
        ''' </summary>
        Private indiciaField As SmartPostIndiciaType
        
        Private indiciaFieldSpecified As Boolean
        
        Private ancillaryEndorsementField As SmartPostAncillaryEndorsementType
        
        Private ancillaryEndorsementFieldSpecified As Boolean
        
        ''' <summary>
        ''' HubId and CustomerManifestId are Strings. Nothing leaves the element out, while an empty
        ''' string writes an empty element, which is not the same request.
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
    Partial Public Class PickupDetail
        
        ''' <summary>
        ''' ReadyDateTime is a Date, a value type that can never be Nothing. The serializer writes
        ''' it only when ReadyDateTimeSpecified is True, so a field left at Date.MinValue is never
        ''' sent by accident. LatestPickupDateTime, RequestType and RequestSource follow the same
        ''' pairing, each with its own flag.
        ''' </summary>
        Private readyDateTimeField As Date
        
        Private readyDateTimeFieldSpecified As Boolean
        
        Private latestPickupDateTimeField As Date
        
        Private latestPickupDateTimeFieldSpecified As Boolean
        
        Private courierInstructionsField As String
        
        ''' <summary>
        ''' RequestType and RequestSource start at their enum's zero member. That member is sent
        ''' only if the matching Specified flag is set, so the default never reaches the service
        ''' unasked.
        ''' </summary>
        Private requestTypeField As PickupRequestType
        
        Private requestTypeFieldSpecified As Boolean
        
        Private requestSourceField As PickupRequestSourceType
        
        Private requestSourceFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property ReadyDateTime() As Date
            Get
                Return Me.readyDateTimeField
            End Get
            Set
                ' Setting ReadyDateTime alone sends nothing; the caller must also set
                ' ReadyDateTimeSpecified to True. The value goes out as an xs:dateTime, and the
                ' Date's Kind decides the offset text: Utc adds "Z", Local adds the machine's
                ' offset, and Unspecified adds none.
                Me.readyDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReadyDateTimeSpecified() As Boolean
            Get
                ' After a response is read, ReadyDateTimeSpecified tells whether a ReadyDateTime
                ' element was present. Without it, a Date.MinValue in ReadyDateTime cannot be told
                ' apart from a value the service actually sent.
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
    Partial Public Class DestinationControlDetail
        
        ''' <summary>
        ''' StatementTypes is flattened into repeated StatementTypes elements. DestinationCountries
        ''' is a single String and is written as one element, not one per country.
        ''' </summary>
        Private statementTypesField() As DestinationControlStatementType
        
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
    Partial Public Class ExportDetail
        
        ''' <summary>
        ''' B13AFilingOption is written only when B13AFilingOptionSpecified is True.
        ''' ExportComplianceStatement and PermitNumber are Strings, and DestinationControlDetail is
        ''' left out while Nothing.
        ''' </summary>
        Private b13AFilingOptionField As B13AFilingOptionType
        
        Private b13AFilingOptionFieldSpecified As Boolean
        
        Private exportComplianceStatementField As String
        
        Private permitNumberField As String
        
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
    Partial Public Class NaftaCommodityDetail
        
        ''' <summary>
        ''' PreferenceCriterion, ProducerDetermination and NetCostMethod each have their own
        ''' Specified flag. Setting one flag does not send the others, so each chosen value needs
        ''' its own flag set.
        ''' </summary>
        Private preferenceCriterionField As NaftaPreferenceCriterionCode
        
        Private preferenceCriterionFieldSpecified As Boolean
        
        Private producerDeterminationField As NaftaProducerDeterminationCode
        
        Private producerDeterminationFieldSpecified As Boolean
        
        Private producerIdField As String
        
        Private netCostMethodField As NaftaNetCostMethodCode
        
        Private netCostMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' NetCostDateRange is a reference type and is left out while Nothing. It needs no flag,
        ''' unlike NetCostMethod above it.
        ''' </summary>
        Private netCostDateRangeField As DateRange
        
        '''<remarks/>
        Public Property PreferenceCriterion() As NaftaPreferenceCriterionCode
            Get
                Return Me.preferenceCriterionField
            End Get
            Set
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
    Partial Public Class EdtExciseCondition
        
        ''' <summary>
        ''' Category and Value are both Strings. Nothing leaves an element out, while an empty
        ''' string writes an empty one.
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
    Partial Public Class Measure
        
        ''' <summary>
        ''' Quantity needs its own flag because 0 is a valid Decimal and cannot stand for absent.
        ''' With Quantity = 2.5 and QuantitySpecified = True the request carries a Quantity element
        ''' of 2.5. With QuantitySpecified False no Quantity element is written, whatever the number
        ''' holds. Units is a String and is written whenever it is not Nothing.
        ''' </summary>
        Private quantityField As Decimal
        
        Private quantityFieldSpecified As Boolean
        
        Private unitsField As String
        
        '''<remarks/>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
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
                ' When a response is read, this flag becomes True only if a Quantity element was
                ' present. Check it before trusting a 0 in Quantity.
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
