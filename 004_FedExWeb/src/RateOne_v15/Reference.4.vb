Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateOne_v15
    
    ''' <summary>
    ''' All types in this file share the rate namespace in XmlTypeAttribute. XmlSerializer matches
    ''' elements by name and namespace, so changing the namespace on one type stops its elements
    ''' from matching. Property names are also the element names, so renaming a property renames its
    ''' element in the XML.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExportDeclarationDetail
        
        ''' <summary>
        ''' The element is named DocumentFormat here, but CommercialInvoiceDetail names the same
        ''' kind of value Format. The classes look alike, but their XML is not interchangeable.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' XmlElementAttribute flattens this array: each entry becomes its own CustomerImageUsages
        ''' element directly under this one, with no wrapper. Both Nothing and a zero-length array
        ''' write no element.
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
                ' The setter keeps the caller's array reference without copying it, so later
                ' changes to that array appear in the next serialization.
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomDocumentDetail
        
        ''' <summary>
        ''' One custom document. ShippingDocumentSpecification holds arrays of these for both its
        ''' package and shipment lists.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        ''' <summary>
        ''' An enum field cannot be Nothing, so this flag decides whether LabelPrintingOrientation
        ''' is written at all. While it is False the element is left out, whatever the enum holds,
        ''' including its default member. Setting LabelPrintingOrientation does not set this flag.
        ''' When reading, the serializer sets it True only if the element was present.
        ''' </summary>
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        Private labelRotationField As LabelRotationType
        
        ''' <summary>
        ''' This is the same rule for LabelRotation. Each value has its own flag, so setting one
        ''' flag never sends the other value.
        ''' </summary>
        Private labelRotationFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Nothing string leaves the element out, while an empty string writes an empty
        ''' SpecificationId element. These two go out differently.
        ''' </summary>
        Private specificationIdField As String
        
        ''' <summary>
        ''' If Nothing, no CustomContent element is written. When set, its members follow their own
        ''' omission rules.
        ''' </summary>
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CommercialInvoiceDetail
        
        ''' <summary>
        ''' The element name here is Format, not DocumentFormat as in ExportDeclarationDetail and
        ''' CertificateOfOriginDetail.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' This array is flattened like the one in ExportDeclarationDetail: one CustomerImageUsages
        ''' element per entry, and nothing for Nothing or empty.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CertificateOfOriginDetail
        
        Private documentFormatField As ShippingDocumentFormat
        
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentSpecification
        
        ''' <summary>
        ''' Each member of ShippingDocumentSpecification starts as Nothing and is left out of the
        ''' XML while it stays Nothing. Only the details the caller fills in are sent.
        ''' ShippingDocumentTypes is flattened into repeated elements, and a duplicate entry is
        ''' written twice, exactly as given.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType
        
        Private certificateOfOriginField As CertificateOfOriginDetail
        
        Private commercialInvoiceDetailField As CommercialInvoiceDetail
        
        ''' <summary>
        ''' Both arrays hold CustomDocumentDetail but serialize under different element names. The
        ''' list an entry is placed in decides whether it goes out as CustomPackageDocumentDetail or
        ''' CustomShipmentDocumentDetail.
        ''' </summary>
        Private customPackageDocumentDetailField() As CustomDocumentDetail
        
        Private customShipmentDocumentDetailField() As CustomDocumentDetail
        
        Private exportDeclarationDetailField As ExportDeclarationDetail
        
        Private generalAgencyAgreementDetailField As GeneralAgencyAgreementDetail
        
        Private naftaCertificateOfOriginDetailField As NaftaCertificateOfOriginDetail
        
        ''' <summary>
        ''' The member name Op900Detail is used as it stands for both the element and the type.
        ''' </summary>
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class AdditionalLabelsDetail
        
        ''' <summary>
        ''' Type is only written while TypeSpecified is True; otherwise only Count can appear.
        ''' </summary>
        Private typeField As AdditionalLabelsType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Count is held as a String, so the setter does no numeric check and no .NET integer range
        ''' applies. The nonNegativeInteger schema type expects digits from "0" upward, such as "0"
        ''' or "3"; "-1" or "three" fall outside it. Nothing leaves the element out.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class RegulatoryLabelContentDetail
        
        ''' <summary>
        ''' As in AdditionalLabelsDetail, Type is sent only while TypeSpecified is True.
        ''' </summary>
        Private typeField As RegulatoryLabelType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' GenerationOptions is flattened: one GenerationOptions element per entry, written in
        ''' array order, with duplicates kept.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' ZoneNumber is a String carrying a positiveInteger, so the smallest value in range is
        ''' "1". A value of "0" is outside the schema type even though the setter accepts it.
        ''' </summary>
        Private zoneNumberField As String
        
        ''' <summary>
        ''' Header, DataField and LiteralValue are independent strings. Each is written only when it
        ''' is not Nothing, and the class does not require any particular combination.
        ''' </summary>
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomerSpecifiedLabelDetail
        
        ''' <summary>
        ''' CustomerSpecifiedLabelDetail groups optional label customisations. Every reference
        ''' member is left out while Nothing, and the two enum members are left out while their
        ''' flags are False.
        ''' </summary>
        Private docTabContentField As DocTabContent
        
        Private customContentPositionField As RelativeVerticalPositionType
        
        ''' <summary>
        ''' CustomContentPosition is sent only when this flag is True. Setting CustomContent alone
        ''' does not send a position.
        ''' </summary>
        Private customContentPositionFieldSpecified As Boolean
        
        Private customContentField As CustomLabelDetail
        
        ''' <summary>
        ''' ConfigurableReferenceEntries is flattened: one ConfigurableReferenceEntries element per
        ''' entry, in array order.
        ''' </summary>
        Private configurableReferenceEntriesField() As ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' Each enum value in MaskedData becomes its own MaskedData element. A Nothing or
        ''' zero-length array sends none.
        ''' </summary>
        Private maskedDataField() As LabelMaskableDataType
        
        Private secondaryBarcodeField As SecondaryBarcodeType
        
        ''' <summary>
        ''' SecondaryBarcode is written only while this flag is True. Its default enum value is
        ''' never sent by accident while the flag stays False.
        ''' </summary>
        Private secondaryBarcodeFieldSpecified As Boolean
        
        Private termsAndConditionsLocalizationField As Localization
        
        ''' <summary>
        ''' RegulatoryLabels and AdditionalLabels are both flattened into repeated elements named
        ''' after the property.
        ''' </summary>
        Private regulatoryLabelsField() As RegulatoryLabelContentDetail
        
        Private additionalLabelsField() As AdditionalLabelsDetail
        
        ''' <summary>
        ''' This count is a nonNegativeInteger held as a String, the same rule as
        ''' AdditionalLabelsDetail.Count: digits from "0" up, and Nothing leaves it out.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class LabelSpecification
        
        ''' <summary>
        ''' LabelSpecification pairs each of its six enum settings with its own Specified flag. For
        ''' example, setting ImageType and ImageTypeSpecified = True sends only ImageType; the other
        ''' five are left out even though their fields hold default values. An enum value that is
        ''' not a defined member makes XmlSerializer fail when writing.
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
        ''' PrintedLabelOrigin and CustomerSpecifiedDetail are references: Nothing leaves them out,
        ''' and no flag is involved.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class SmartPostShipmentDetail
        
        ''' <summary>
        ''' Unlike the flattened arrays, XmlArrayItemAttribute wraps this array. One
        ''' ProcessingOptionsRequested element holds an Options child per entry. Nothing writes no
        ''' wrapper, while a zero-length array writes an empty wrapper. IsNullable:=false means
        ''' entries are not written with xsi:nil.
        ''' </summary>
        Private processingOptionsRequestedField() As SmartPostShipmentProcessingOptionType
        
        Private indiciaField As SmartPostIndiciaType
        
        ''' <summary>
        ''' Indicia is sent only while IndiciaSpecified is True. AncillaryEndorsement has its own
        ''' flag and is not tied to this one.
        ''' </summary>
        Private indiciaFieldSpecified As Boolean
        
        Private ancillaryEndorsementField As SmartPostAncillaryEndorsementType
        
        Private ancillaryEndorsementFieldSpecified As Boolean
        
        ''' <summary>
        ''' HubId and CustomerManifestId are plain strings. Nothing leaves each one out, and an
        ''' empty string writes an empty element.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PickupDetail
        
        ''' <summary>
        ''' A Date cannot be Nothing, and its default is the minimum DateTime. While this flag is
        ''' False, ReadyDateTime is left out rather than sending that default. The value is written
        ''' as xs:dateTime, and its Kind sets the offset: Utc writes a trailing Z, Local writes the
        ''' machine's offset, and Unspecified writes none. For example, a Local 14:00 on a machine
        ''' at UTC-05:00 goes out as 14:00:00-05:00.
        ''' </summary>
        Private readyDateTimeField As Date
        
        Private readyDateTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' LatestPickupDateTime has its own flag and the same Kind rule. Nothing here checks that
        ''' it falls after ReadyDateTime.
        ''' </summary>
        Private latestPickupDateTimeField As Date
        
        Private latestPickupDateTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing leaves CourierInstructions out, and the text is sent as given.
        ''' </summary>
        Private courierInstructionsField As String
        
        ''' <summary>
        ''' RequestType and RequestSource each need their own flag set to True before they are
        ''' written.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class DestinationControlDetail
        
        ''' <summary>
        ''' StatementTypes is flattened into one StatementTypes element per entry. A Nothing or
        ''' empty array sends none.
        ''' </summary>
        Private statementTypesField() As DestinationControlStatementType
        
        ''' <summary>
        ''' DestinationCountries is a single String, not an array, so whatever it holds goes out as
        ''' the text of one element.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExportDetail
        
        ''' <summary>
        ''' B13AFilingOption is written only while this flag is True. The string members and
        ''' DestinationControlDetail are left out only when they are Nothing.
        ''' </summary>
        Private b13AFilingOptionField As B13AFilingOptionType
        
        Private b13AFilingOptionFieldSpecified As Boolean
        
        Private exportComplianceStatementField As String
        
        Private permitNumberField As String
        
        ''' <summary>
        ''' If DestinationControlDetail is Nothing, none of its statement types, countries or end
        ''' user are sent.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class NaftaCommodityDetail
        
        ''' <summary>
        ''' NaftaCommodityDetail has three enum settings with independent flags. Each one must be
        ''' set True for its value to appear, and ProducerId and NetCostDateRange are left out only
        ''' when they are Nothing.
        ''' </summary>
        Private preferenceCriterionField As NaftaPreferenceCriterionCode
        
        Private preferenceCriterionFieldSpecified As Boolean
        
        Private producerDeterminationField As NaftaProducerDeterminationCode
        
        Private producerDeterminationFieldSpecified As Boolean
        
        Private producerIdField As String
        
        Private netCostMethodField As NaftaNetCostMethodCode
        
        Private netCostMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' If NetCostDateRange is Nothing, no range is sent. That holds even when NetCostMethod is
        ''' specified, because this class links neither to the other.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class EdtExciseCondition
        
        ''' <summary>
        ''' EdtExciseCondition holds two free strings with no check on their content. Each is left
        ''' out when it is Nothing.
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Measure
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so QuantitySpecified alone decides whether Quantity is
        ''' sent. With the flag False, even 12.5D is left out. With the flag True and Quantity at
        ''' 0D, a 0 is written, so "no quantity" and "zero" differ only by the flag.
        ''' </summary>
        Private quantityField As Decimal
        
        Private quantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Units is independent of the quantity flag. It is written whenever it is not Nothing,
        ''' even when Quantity is left out.
        ''' </summary>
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
