Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipService_v12

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelDetail

        ''' <summary>
        ''' Element names come from the property names unless an XmlElementAttribute names them, and
        ''' elements are written in the order the properties are declared. Renaming or reordering
        ''' properties therefore changes the XML sent.
        ''' </summary>
        Private coordinateUnitsField As CustomLabelCoordinateUnits

        ''' <summary>
        ''' XmlSerializer writes CoordinateUnits only while this flag is True. Setting
        ''' CoordinateUnits alone does not send it, and an unset value holds the enum's first
        ''' member. When reading, the flag is set True only if the element was present.
        ''' </summary>
        Private coordinateUnitsFieldSpecified As Boolean

        ''' <summary>
        ''' Each list with XmlElementAttribute is written as repeated sibling elements named
        ''' TextEntries, GraphicEntries and so on, directly inside this element with no wrapper.
        ''' Nothing and an empty array both write no elements, so the receiver cannot tell them
        ''' apart. The setters keep the caller's array, not a copy, so later edits to that array
        ''' show up in the request.
        ''' </summary>
        Private textEntriesField() As CustomLabelTextEntry

        Private graphicEntriesField() As CustomLabelGraphicEntry

        Private boxEntriesField() As CustomLabelBoxEntry

        Private textBoxEntriesField() As CustomLabelTextBoxEntry

        Private barcodeEntriesField() As CustomLabelBarcodeEntry

        '''<remarks/>
        Public Property CoordinateUnits() As CustomLabelCoordinateUnits
            Get
                Return Me.coordinateUnitsField
            End Get
            Set(ByVal value As CustomLabelCoordinateUnits)
                Me.coordinateUnitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CoordinateUnitsSpecified() As Boolean
            Get
                Return Me.coordinateUnitsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.coordinateUnitsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TextEntries")> _
        Public Property TextEntries() As CustomLabelTextEntry()
            Get
                Return Me.textEntriesField
            End Get
            Set(ByVal value As CustomLabelTextEntry())
                Me.textEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GraphicEntries")> _
        Public Property GraphicEntries() As CustomLabelGraphicEntry()
            Get
                Return Me.graphicEntriesField
            End Get
            Set(ByVal value As CustomLabelGraphicEntry())
                Me.graphicEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BoxEntries")> _
        Public Property BoxEntries() As CustomLabelBoxEntry()
            Get
                Return Me.boxEntriesField
            End Get
            Set(ByVal value As CustomLabelBoxEntry())
                Me.boxEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TextBoxEntries")> _
        Public Property TextBoxEntries() As CustomLabelTextBoxEntry()
            Get
                Return Me.textBoxEntriesField
            End Get
            Set(ByVal value As CustomLabelTextBoxEntry())
                Me.textBoxEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BarcodeEntries")> _
        Public Property BarcodeEntries() As CustomLabelBarcodeEntry()
            Get
                Return Me.barcodeEntriesField
            End Get
            Set(ByVal value As CustomLabelBarcodeEntry())
                Me.barcodeEntriesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelTextEntry

        ''' <summary>
        ''' One text item placed at Position. If Position is Nothing, no Position element is
        ''' written.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private formatField As String

        ''' <summary>
        ''' Each string becomes its own DataFields element, in array order.
        ''' </summary>
        Private dataFieldsField() As String

        Private thermalFontIdField As String

        Private fontNameField As String

        ''' <summary>
        ''' FontSize is a String under the schema type positiveInteger, so it must be a whole number
        ''' of 1 or more, e.g. "10". "0" does not meet that type, and Nothing leaves the element
        ''' out.
        ''' </summary>
        Private fontSizeField As String

        Private rotationField As RotationType

        ''' <summary>
        ''' Rotation is written only while RotationSpecified is True.
        ''' </summary>
        Private rotationFieldSpecified As Boolean

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value As String())
                Me.dataFieldsField = value
            End Set
        End Property

        ''' <summary>
        ''' Each string property here is left out of the XML when Nothing.
        ''' </summary>
        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set(ByVal value As String)
                Me.thermalFontIdField = value
            End Set
        End Property

        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set(ByVal value As String)
                Me.fontNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set(ByVal value As String)
                Me.fontSizeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set(ByVal value As RotationType)
                Me.rotationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rotationFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelPosition

        Private xField As String

        ''' <summary>
        ''' Y is an Integer with no Specified flag, so it is always written, as 0 when never set. X
        ''' is a String under the schema type nonNegativeInteger, so Nothing leaves X out. X is not
        ''' limited to the Int32 range, and "0" is allowed.
        ''' </summary>
        Private yField As Integer

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property X() As String
            Get
                Return Me.xField
            End Get
            Set(ByVal value As String)
                Me.xField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Y() As Integer
            Get
                Return Me.yField
            End Get
            Set(ByVal value As Integer)
                Me.yField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelGraphicEntry

        ''' <summary>
        ''' Both identifiers are optional strings, and each is left out when Nothing.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private printerGraphicIdField As String

        Private fileGraphicFullNameField As String

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PrinterGraphicId() As String
            Get
                Return Me.printerGraphicIdField
            End Get
            Set(ByVal value As String)
                Me.printerGraphicIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FileGraphicFullName() As String
            Get
                Return Me.fileGraphicFullNameField
            End Get
            Set(ByVal value As String)
                Me.fileGraphicFullNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelBoxEntry

        ''' <summary>
        ''' Nothing here checks that TopLeftCorner lies above and left of BottomRightCorner. Either
        ''' corner left as Nothing is omitted.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition

        Private bottomRightCornerField As CustomLabelPosition

        '''<remarks/>
        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.topLeftCornerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.bottomRightCornerField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelTextBoxEntry

        ''' <summary>
        ''' This carries the two corners of CustomLabelBoxEntry plus every member of
        ''' CustomLabelTextEntry, declared separately. A change to either of those classes does not
        ''' carry over to this one.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition

        Private bottomRightCornerField As CustomLabelPosition

        Private positionField As CustomLabelPosition

        Private formatField As String

        Private dataFieldsField() As String

        Private thermalFontIdField As String

        Private fontNameField As String

        ''' <summary>
        ''' Same rule as CustomLabelTextEntry.FontSize: a whole number of 1 or more, e.g. "12".
        ''' </summary>
        Private fontSizeField As String

        Private rotationField As RotationType

        ''' <summary>
        ''' Rotation is written only while this flag is True.
        ''' </summary>
        Private rotationFieldSpecified As Boolean

        '''<remarks/>
        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.topLeftCornerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.bottomRightCornerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value As String())
                Me.dataFieldsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set(ByVal value As String)
                Me.thermalFontIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set(ByVal value As String)
                Me.fontNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set(ByVal value As String)
                Me.fontSizeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set(ByVal value As RotationType)
                Me.rotationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rotationFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelBarcodeEntry

        ''' <summary>
        ''' One barcode placed at Position. Its content comes from Format and the repeated
        ''' DataFields elements.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private formatField As String

        Private dataFieldsField() As String

        Private barHeightField As Integer

        ''' <summary>
        ''' BarHeight is written only with this flag True. A value of 0 with the flag True sends 0
        ''' rather than omitting the element.
        ''' </summary>
        Private barHeightFieldSpecified As Boolean

        Private thinBarWidthField As Integer

        ''' <summary>
        ''' Same pairing for ThinBarWidth: the flag, not a zero value, decides whether it is sent.
        ''' </summary>
        Private thinBarWidthFieldSpecified As Boolean

        ''' <summary>
        ''' BarcodeSymbology has no Specified flag, so it is always written. If never set, it sends
        ''' the enum's first member rather than being left out.
        ''' </summary>
        Private barcodeSymbologyField As BarcodeSymbologyType

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value As String())
                Me.dataFieldsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BarHeight() As Integer
            Get
                Return Me.barHeightField
            End Get
            Set(ByVal value As Integer)
                Me.barHeightField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property BarHeightSpecified() As Boolean
            Get
                Return Me.barHeightFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.barHeightFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property ThinBarWidth() As Integer
            Get
                Return Me.thinBarWidthField
            End Get
            Set(ByVal value As Integer)
                Me.thinBarWidthField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ThinBarWidthSpecified() As Boolean
            Get
                Return Me.thinBarWidthFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.thinBarWidthFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property BarcodeSymbology() As BarcodeSymbologyType
            Get
                Return Me.barcodeSymbologyField
            End Get
            Set(ByVal value As BarcodeSymbologyType)
                Me.barcodeSymbologyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ConfigurableLabelReferenceEntry

        ''' <summary>
        ''' ZoneNumber is a String under positiveInteger: "1" meets the type and "0" does not. The
        ''' other three strings are each left out when Nothing.
        ''' </summary>
        Private zoneNumberField As String

        Private headerField As String

        Private dataFieldField As String

        Private literalValueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>
        Public Property ZoneNumber() As String
            Get
                Return Me.zoneNumberField
            End Get
            Set(ByVal value As String)
                Me.zoneNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Header() As String
            Get
                Return Me.headerField
            End Get
            Set(ByVal value As String)
                Me.headerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DataField() As String
            Get
                Return Me.dataFieldField
            End Get
            Set(ByVal value As String)
                Me.dataFieldField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LiteralValue() As String
            Get
                Return Me.literalValueField
            End Get
            Set(ByVal value As String)
                Me.literalValueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class RegulatoryLabelContentDetail

        Private typeField As RegulatoryLabelType

        ''' <summary>
        ''' Type is sent only while TypeSpecified is True.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' Each option becomes its own GenerationOptions element, with no wrapper.
        ''' </summary>
        Private generationOptionsField() As CustomerSpecifiedLabelGenerationOptionType

        '''<remarks/>
        Public Property Type() As RegulatoryLabelType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As RegulatoryLabelType)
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
        <System.Xml.Serialization.XmlElementAttribute("GenerationOptions")>
        Public Property GenerationOptions() As CustomerSpecifiedLabelGenerationOptionType()
            Get
                Return Me.generationOptionsField
            End Get
            Set(ByVal value As CustomerSpecifiedLabelGenerationOptionType())
                Me.generationOptionsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class AdditionalLabelsDetail

        ''' <summary>
        ''' Type has no Specified flag, so it is always written, as the enum's first member when
        ''' never set.
        ''' </summary>
        Private typeField As AdditionalLabelsType

        ''' <summary>
        ''' Count is a String under the schema type nonNegativeInteger. It takes digits only, with
        ''' "0" allowed, e.g. "2". Nothing leaves the element out.
        ''' </summary>
        Private countField As String

        '''<remarks/>
        Public Property Type() As AdditionalLabelsType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As AdditionalLabelsType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set(ByVal value As String)
                Me.countField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentSpecification

        ''' <summary>
        ''' Requested document types go out as repeated ShippingDocumentTypes elements. Each detail
        ''' object below is written only when it is not Nothing, and nothing in this class links a
        ''' listed type to its detail.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType

        Private certificateOfOriginField As CertificateOfOriginDetail

        Private commercialInvoiceDetailField As CommercialInvoiceDetail

        ''' <summary>
        ''' Package and shipment custom documents share the CustomDocumentDetail type but go to
        ''' differently named elements. Assigning an array to the wrong property sends it under the
        ''' wrong element.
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
        <System.Xml.Serialization.XmlElementAttribute("ShippingDocumentTypes")>
        Public Property ShippingDocumentTypes() As RequestedShippingDocumentType()
            Get
                Return Me.shippingDocumentTypesField
            End Get
            Set(ByVal value As RequestedShippingDocumentType())
                Me.shippingDocumentTypesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CertificateOfOrigin() As CertificateOfOriginDetail
            Get
                Return Me.certificateOfOriginField
            End Get
            Set(ByVal value As CertificateOfOriginDetail)
                Me.certificateOfOriginField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CommercialInvoiceDetail() As CommercialInvoiceDetail
            Get
                Return Me.commercialInvoiceDetailField
            End Get
            Set(ByVal value As CommercialInvoiceDetail)
                Me.commercialInvoiceDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomPackageDocumentDetail")>
        Public Property CustomPackageDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customPackageDocumentDetailField
            End Get
            Set(ByVal value As CustomDocumentDetail())
                Me.customPackageDocumentDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomShipmentDocumentDetail")>
        Public Property CustomShipmentDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customShipmentDocumentDetailField
            End Get
            Set(ByVal value As CustomDocumentDetail())
                Me.customShipmentDocumentDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExportDeclarationDetail() As ExportDeclarationDetail
            Get
                Return Me.exportDeclarationDetailField
            End Get
            Set(ByVal value As ExportDeclarationDetail)
                Me.exportDeclarationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GeneralAgencyAgreementDetail() As GeneralAgencyAgreementDetail
            Get
                Return Me.generalAgencyAgreementDetailField
            End Get
            Set(ByVal value As GeneralAgencyAgreementDetail)
                Me.generalAgencyAgreementDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NaftaCertificateOfOriginDetail() As NaftaCertificateOfOriginDetail
            Get
                Return Me.naftaCertificateOfOriginDetailField
            End Get
            Set(ByVal value As NaftaCertificateOfOriginDetail)
                Me.naftaCertificateOfOriginDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Op900Detail() As Op900Detail
            Get
                Return Me.op900DetailField
            End Get
            Set(ByVal value As Op900Detail)
                Me.op900DetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DangerousGoodsShippersDeclarationDetail() As DangerousGoodsShippersDeclarationDetail
            Get
                Return Me.dangerousGoodsShippersDeclarationDetailField
            End Get
            Set(ByVal value As DangerousGoodsShippersDeclarationDetail)
                Me.dangerousGoodsShippersDeclarationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FreightAddressLabelDetail() As FreightAddressLabelDetail
            Get
                Return Me.freightAddressLabelDetailField
            End Get
            Set(ByVal value As FreightAddressLabelDetail)
                Me.freightAddressLabelDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReturnInstructionsDetail() As ReturnInstructionsDetail
            Get
                Return Me.returnInstructionsDetailField
            End Get
            Set(ByVal value As ReturnInstructionsDetail)
                Me.returnInstructionsDetailField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CertificateOfOriginDetail

        ''' <summary>
        ''' This class names its format property DocumentFormat, while CommercialInvoiceDetail names
        ''' it Format. The element names differ in the same way.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat

        ''' <summary>
        ''' Each usage becomes its own CustomerImageUsages element, with no wrapper.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.documentFormatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentFormat

        ''' <summary>
        ''' Each disposition becomes its own Dispositions element. TopOfPageOffset and Localization
        ''' are left out when Nothing.
        ''' </summary>
        Private dispositionsField() As ShippingDocumentDispositionDetail

        Private topOfPageOffsetField As LinearMeasure

        Private imageTypeField As ShippingDocumentImageType

        ''' <summary>
        ''' ImageType is written only while this flag is True.
        ''' </summary>
        Private imageTypeFieldSpecified As Boolean

        Private stockTypeField As ShippingDocumentStockType

        ''' <summary>
        ''' StockType is written only while this flag is True.
        ''' </summary>
        Private stockTypeFieldSpecified As Boolean

        ''' <summary>
        ''' ProvideInstructions is sent only while ProvideInstructionsSpecified is True. A False
        ''' value with the flag True writes "false", while the flag False writes nothing. Check the
        ''' flag, not the value, to tell an explicit False from an unset field.
        ''' </summary>
        Private provideInstructionsField As Boolean

        Private provideInstructionsFieldSpecified As Boolean

        ''' <summary>
        ''' This is the only list here written with a wrapper element: one OptionsRequested element
        ''' holding one Options child per item. Nothing leaves the wrapper out, but an empty array
        ''' still writes an empty OptionsRequested element.
        ''' </summary>
        Private optionsRequestedField() As DocumentFormatOptionType

        Private localizationField As Localization

        Private customDocumentIdentifierField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Dispositions")>
        Public Property Dispositions() As ShippingDocumentDispositionDetail()
            Get
                Return Me.dispositionsField
            End Get
            Set(ByVal value As ShippingDocumentDispositionDetail())
                Me.dispositionsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TopOfPageOffset() As LinearMeasure
            Get
                Return Me.topOfPageOffsetField
            End Get
            Set(ByVal value As LinearMeasure)
                Me.topOfPageOffsetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set(ByVal value As ShippingDocumentImageType)
                Me.imageTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.imageTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property StockType() As ShippingDocumentStockType
            Get
                Return Me.stockTypeField
            End Get
            Set(ByVal value As ShippingDocumentStockType)
                Me.stockTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property StockTypeSpecified() As Boolean
            Get
                Return Me.stockTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.stockTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProvideInstructions() As Boolean
            Get
                Return Me.provideInstructionsField
            End Get
            Set(ByVal value As Boolean)
                Me.provideInstructionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ProvideInstructionsSpecified() As Boolean
            Get
                Return Me.provideInstructionsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.provideInstructionsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>
        Public Property OptionsRequested() As DocumentFormatOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set(ByVal value As DocumentFormatOptionType())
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

        '''<remarks/>
        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set(ByVal value As String)
                Me.customDocumentIdentifierField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class LinearMeasure

        ''' <summary>
        ''' Value and Units each have their own flag. For example, Value 2.5 with ValueSpecified
        ''' True and UnitsSpecified False writes only the number, with no Units element.
        ''' </summary>
        Private valueField As Decimal

        Private valueFieldSpecified As Boolean

        Private unitsField As LinearUnits

        Private unitsFieldSpecified As Boolean

        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Decimal)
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

        '''<remarks/>
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As LinearUnits)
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
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomerImageUsage

        Private typeField As CustomerImageUsageType

        ''' <summary>
        ''' Type is written only while TypeSpecified is True.
        ''' </summary>
        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' Id has its own IdSpecified flag, so it is a value type that always holds something. Only
        ''' the flag decides whether it is written.
        ''' </summary>
        Private idField As ImageId

        Private idFieldSpecified As Boolean

        '''<remarks/>
        Public Property Type() As CustomerImageUsageType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As CustomerImageUsageType)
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
        Public Property Id() As ImageId
            Get
                Return Me.idField
            End Get
            Set(ByVal value As ImageId)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property IdSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.idFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CommercialInvoiceDetail

        ''' <summary>
        ''' Same content as CertificateOfOriginDetail, but the format element here is named Format.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomDocumentDetail

        ''' <summary>
        ''' Describes one custom document. Its layout can come from CustomContent, which reuses
        ''' CustomLabelDetail and so follows the same list and coordinate rules.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        Private labelPrintingOrientationField As LabelPrintingOrientationType

        ''' <summary>
        ''' LabelPrintingOrientation is written only while this flag is True.
        ''' </summary>
        Private labelPrintingOrientationFieldSpecified As Boolean

        Private labelRotationField As LabelRotationType

        ''' <summary>
        ''' LabelRotation is written only while this flag is True.
        ''' </summary>
        Private labelRotationFieldSpecified As Boolean

        Private specificationIdField As String

        Private customDocumentIdentifierField As String

        Private docTabContentField As DocTabContent

        ''' <summary>
        ''' CustomContent is left out when Nothing.
        ''' </summary>
        Private customContentField As CustomLabelDetail


        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set(ByVal value As LabelPrintingOrientationType)
                Me.labelPrintingOrientationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set(ByVal value As LabelRotationType)
                Me.labelRotationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.labelRotationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecificationId() As String
            Get
                Return Me.specificationIdField
            End Get
            Set(ByVal value As String)
                Me.specificationIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set(ByVal value As String)
                Me.customDocumentIdentifierField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set(ByVal value As DocTabContent)
                Me.docTabContentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set(ByVal value As CustomLabelDetail)
                Me.customContentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ExportDeclarationDetail

        ''' <summary>
        ''' Same shape as CertificateOfOriginDetail, with the format element also named
        ''' DocumentFormat.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.documentFormatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class GeneralAgencyAgreementDetail

        ''' <summary>
        ''' Holds only the document format. If Format is Nothing, an empty
        ''' GeneralAgencyAgreementDetail element is written.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class NaftaCertificateOfOriginDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' BlanketPeriod and SignatureContact are each left out when Nothing.
        ''' </summary>
        Private blanketPeriodField As DateRange

        Private importerSpecificationField As NaftaImporterSpecificationType

        ''' <summary>
        ''' ImporterSpecification is written only while this flag is True.
        ''' </summary>
        Private importerSpecificationFieldSpecified As Boolean

        Private signatureContactField As Contact

        Private producerSpecificationField As NaftaProducerSpecificationType

        ''' <summary>
        ''' ProducerSpecification is written only while this flag is True.
        ''' </summary>
        Private producerSpecificationFieldSpecified As Boolean

        ''' <summary>
        ''' Each producer becomes its own Producers element, with no wrapper.
        ''' </summary>
        Private producersField() As NaftaProducer

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BlanketPeriod() As DateRange
            Get
                Return Me.blanketPeriodField
            End Get
            Set(ByVal value As DateRange)
                Me.blanketPeriodField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ImporterSpecification() As NaftaImporterSpecificationType
            Get
                Return Me.importerSpecificationField
            End Get
            Set(ByVal value As NaftaImporterSpecificationType)
                Me.importerSpecificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ImporterSpecificationSpecified() As Boolean
            Get
                Return Me.importerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.importerSpecificationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SignatureContact() As Contact
            Get
                Return Me.signatureContactField
            End Get
            Set(ByVal value As Contact)
                Me.signatureContactField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProducerSpecification() As NaftaProducerSpecificationType
            Get
                Return Me.producerSpecificationField
            End Get
            Set(ByVal value As NaftaProducerSpecificationType)
                Me.producerSpecificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ProducerSpecificationSpecified() As Boolean
            Get
                Return Me.producerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.producerSpecificationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Producers")>
        Public Property Producers() As NaftaProducer()
            Get
                Return Me.producersField
            End Get
            Set(ByVal value As NaftaProducer())
                Me.producersField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class NaftaProducer

        ''' <summary>
        ''' Both members are optional and are left out when Nothing.
        ''' </summary>
        Private idField As String

        Private producerField As Party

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
        Public Property Producer() As Party
            Get
                Return Me.producerField
            End Get
            Set(ByVal value As Party)
                Me.producerField = value
            End Set
        End Property
    End Class


End Namespace
