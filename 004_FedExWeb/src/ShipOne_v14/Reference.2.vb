Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipOne_v14
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShippingDocumentDispositionDetail
        
        ''' <summary>
        ''' Proxy type for XmlSerializer. Each property becomes a child element with the same name
        ''' in the namespace set by XmlTypeAttribute, not the VB namespace. The XML namespace is
        ''' what the service sees. With no Order set, the serializer writes elements in declaration
        ''' order, so keep the properties in their current sequence. The class is Partial so extra
        ''' members can live in another file and survive when this reference is regenerated.
        ''' </summary>
        Private dispositionTypeField As ShippingDocumentDispositionType
        
        ''' <summary>
        ''' DispositionType is an enum, so it can never be Nothing. The serializer writes it only
        ''' when this flag is True. Setting DispositionType alone sends nothing. When reading, the
        ''' serializer sets the flag to True if the element is present.
        ''' </summary>
        Private dispositionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same rule as DispositionType: Grouping reaches the XML only when GroupingSpecified is
        ''' True.
        ''' </summary>
        Private groupingField As ShippingDocumentGroupingType
        
        Private groupingFieldSpecified As Boolean
        
        ''' <summary>
        ''' EMailDetail and PrintDetail are reference types, so leaving either as Nothing omits its
        ''' element. Nothing here stops both being set at once, and nothing ties either one to
        ''' DispositionType.
        ''' </summary>
        Private eMailDetailField As ShippingDocumentEMailDetail
        
        Private printDetailField As ShippingDocumentPrintDetail
        
        '''<remarks/>
        Public Property DispositionType() As ShippingDocumentDispositionType
            Get
                Return Me.dispositionTypeField
            End Get
            Set
                Me.dispositionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DispositionTypeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. The serializer still reads it
                ' to decide whether to write DispositionType.
                Return Me.dispositionTypeFieldSpecified
            End Get
            Set
                Me.dispositionTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Grouping() As ShippingDocumentGroupingType
            Get
                Return Me.groupingField
            End Get
            Set
                Me.groupingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set
                Me.groupingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EMailDetail() As ShippingDocumentEMailDetail
            Get
                Return Me.eMailDetailField
            End Get
            Set
                Me.eMailDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrintDetail() As ShippingDocumentPrintDetail
            Get
                Return Me.printDetailField
            End Get
            Set
                Me.printDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShippingDocumentEMailDetail
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes each recipient as its own EMailRecipients element
        ''' directly inside this one, with no wrapper. For example, two recipients give two sibling
        ''' EMailRecipients elements. An array that is Nothing or empty writes no element at all.
        ''' </summary>
        Private eMailRecipientsField() As ShippingDocumentEMailRecipient
        
        Private groupingField As ShippingDocumentEMailGroupingType
        
        ''' <summary>
        ''' GroupingSpecified must be True for Grouping to be sent. This Grouping is a separate enum
        ''' type from the one on ShippingDocumentDispositionDetail.
        ''' </summary>
        Private groupingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Localization is omitted when Nothing.
        ''' </summary>
        Private localizationField As Localization
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EMailRecipients")>  _
        Public Property EMailRecipients() As ShippingDocumentEMailRecipient()
            Get
                Return Me.eMailRecipientsField
            End Get
            Set
                Me.eMailRecipientsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Grouping() As ShippingDocumentEMailGroupingType
            Get
                Return Me.groupingField
            End Get
            Set
                Me.groupingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set
                Me.groupingFieldSpecified = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShippingDocumentEMailRecipient
        
        ''' <summary>
        ''' RecipientType is an enum and is sent only when RecipientTypeSpecified is True. An
        ''' unflagged recipient carries only its Address.
        ''' </summary>
        Private recipientTypeField As EMailNotificationRecipientType
        
        Private recipientTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Address is a plain string. Nothing omits the element, while an empty string is still
        ''' written as an empty element.
        ''' </summary>
        Private addressField As String
        
        '''<remarks/>
        Public Property RecipientType() As EMailNotificationRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set
                Me.recipientTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RecipientTypeSpecified() As Boolean
            Get
                Return Me.recipientTypeFieldSpecified
            End Get
            Set
                Me.recipientTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShippingDocumentPrintDetail
        
        ''' <summary>
        ''' PrinterId is sent as given, and a value of Nothing leaves the element out.
        ''' </summary>
        Private printerIdField As String
        
        '''<remarks/>
        Public Property PrinterId() As String
            Get
                Return Me.printerIdField
            End Get
            Set
                Me.printerIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CustomerSpecifiedLabelDetail
        
        ''' <summary>
        ''' Groups the label customisation options. Arrays marked with XmlElementAttribute are
        ''' flattened into repeated sibling elements. The enum members CustomContentPosition and
        ''' SecondaryBarcode go out only when their Specified flags are True. Reference members are
        ''' dropped when Nothing.
        ''' </summary>
        Private docTabContentField As DocTabContent
        
        Private customContentPositionField As RelativeVerticalPositionType
        
        ''' <summary>
        ''' Without this flag, CustomContentPosition is not written even if CustomContent is set.
        ''' </summary>
        Private customContentPositionFieldSpecified As Boolean
        
        Private customContentField As CustomLabelDetail
        
        ''' <summary>
        ''' Each entry becomes its own ConfigurableReferenceEntries element with no wrapper. Nothing
        ''' or an empty array sends none.
        ''' </summary>
        Private configurableReferenceEntriesField() As ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' Each enum value in the array is written as a separate MaskedData element. Arrays have no
        ''' Specified flag, so an array that is Nothing or empty sends no MaskedData elements.
        ''' </summary>
        Private maskedDataField() As LabelMaskableDataType
        
        Private secondaryBarcodeField As SecondaryBarcodeType
        
        ''' <summary>
        ''' SecondaryBarcode is written only when this is True.
        ''' </summary>
        Private secondaryBarcodeFieldSpecified As Boolean
        
        Private termsAndConditionsLocalizationField As Localization
        
        Private regulatoryLabelsField() As RegulatoryLabelContentDetail
        
        Private additionalLabelsField() As AdditionalLabelsDetail
        
        ''' <summary>
        ''' The count is kept as text because the schema type is nonNegativeInteger, so the caller
        ''' must supply digits such as "2". Nothing omits the element. This class does no range or
        ''' format check of its own.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class DocTabContent
        
        ''' <summary>
        ''' DocTabContentType has no Specified flag, so it is always written. If never set, it
        ''' carries the enum's zero value.
        ''' </summary>
        Private docTabContentTypeField As DocTabContentType
        
        ''' <summary>
        ''' Unlike the flattened arrays elsewhere, XmlArrayItemAttribute gives a wrapper element
        ''' named Zone001 holding one DocTabZoneSpecifications element per entry. For example, three
        ''' entries give one Zone001 containing three DocTabZoneSpecifications. IsNullable False
        ''' means Nothing entries are not written as nil elements. An array that is Nothing omits
        ''' the wrapper.
        ''' </summary>
        Private zone001Field() As DocTabZoneSpecification
        
        ''' <summary>
        ''' Barcoded is omitted when Nothing.
        ''' </summary>
        Private barcodedField As DocTabContentBarcoded
        
        '''<remarks/>
        Public Property DocTabContentType() As DocTabContentType
            Get
                Return Me.docTabContentTypeField
            End Get
            Set
                Me.docTabContentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("DocTabZoneSpecifications", IsNullable:=false)>  _
        Public Property Zone001() As DocTabZoneSpecification()
            Get
                Return Me.zone001Field
            End Get
            Set
                Me.zone001Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Barcoded() As DocTabContentBarcoded
            Get
                Return Me.barcodedField
            End Get
            Set
                Me.barcodedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class DocTabZoneSpecification
        
        ''' <summary>
        ''' ZoneNumber is a string typed as positiveInteger on the wire, so "0" is outside the
        ''' schema range and "1" is the smallest valid value. This class does not check the text.
        ''' </summary>
        Private zoneNumberField As String
        
        Private headerField As String
        
        Private dataFieldField As String
        
        Private literalValueField As String
        
        ''' <summary>
        ''' Justification is sent only when JustificationSpecified is True.
        ''' </summary>
        Private justificationField As DocTabZoneJustificationType
        
        Private justificationFieldSpecified As Boolean
        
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
        
        '''<remarks/>
        Public Property Justification() As DocTabZoneJustificationType
            Get
                Return Me.justificationField
            End Get
            Set
                Me.justificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property JustificationSpecified() As Boolean
            Get
                Return Me.justificationFieldSpecified
            End Get
            Set
                Me.justificationFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class DocTabContentBarcoded
        
        ''' <summary>
        ''' Symbology is written only when SymbologySpecified is True.
        ''' </summary>
        Private symbologyField As BarcodeSymbologyType
        
        Private symbologyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Specification reuses the doc tab zone type, so the same ZoneNumber range rule applies
        ''' here.
        ''' </summary>
        Private specificationField As DocTabZoneSpecification
        
        '''<remarks/>
        Public Property Symbology() As BarcodeSymbologyType
            Get
                Return Me.symbologyField
            End Get
            Set
                Me.symbologyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SymbologySpecified() As Boolean
            Get
                Return Me.symbologyFieldSpecified
            End Get
            Set
                Me.symbologyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Specification() As DocTabZoneSpecification
            Get
                Return Me.specificationField
            End Get
            Set
                Me.specificationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CustomLabelDetail
        
        ''' <summary>
        ''' CoordinateUnits goes out only with CoordinateUnitsSpecified set. Each entries array
        ''' below is flattened into repeated elements named after its property. Any array left as
        ''' Nothing or empty contributes nothing.
        ''' </summary>
        Private coordinateUnitsField As CustomLabelCoordinateUnits
        
        Private coordinateUnitsFieldSpecified As Boolean
        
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
            Set
                Me.coordinateUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CoordinateUnitsSpecified() As Boolean
            Get
                Return Me.coordinateUnitsFieldSpecified
            End Get
            Set
                Me.coordinateUnitsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TextEntries")>  _
        Public Property TextEntries() As CustomLabelTextEntry()
            Get
                Return Me.textEntriesField
            End Get
            Set
                Me.textEntriesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GraphicEntries")>  _
        Public Property GraphicEntries() As CustomLabelGraphicEntry()
            Get
                Return Me.graphicEntriesField
            End Get
            Set
                Me.graphicEntriesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BoxEntries")>  _
        Public Property BoxEntries() As CustomLabelBoxEntry()
            Get
                Return Me.boxEntriesField
            End Get
            Set
                Me.boxEntriesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TextBoxEntries")>  _
        Public Property TextBoxEntries() As CustomLabelTextBoxEntry()
            Get
                Return Me.textBoxEntriesField
            End Get
            Set
                Me.textBoxEntriesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BarcodeEntries")>  _
        Public Property BarcodeEntries() As CustomLabelBarcodeEntry()
            Get
                Return Me.barcodeEntriesField
            End Get
            Set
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
    Partial Public Class CustomLabelTextEntry
        
        ''' <summary>
        ''' A text element placed on a custom label. FontSize is text typed as positiveInteger.
        ''' Rotation is sent only with RotationSpecified True.
        ''' </summary>
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        Private dataFieldsField() As String
        
        Private thermalFontIdField As String
        
        Private fontNameField As String
        
        ''' <summary>
        ''' FontSize must be a positive integer written as text, such as "8". This class does not
        ''' check it.
        ''' </summary>
        Private fontSizeField As String
        
        Private rotationField As RotationType
        
        ''' <summary>
        ''' Without this flag, Rotation is dropped even when set.
        ''' </summary>
        Private rotationFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>  _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set
                Me.dataFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set
                Me.thermalFontIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set
                Me.fontNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set
                Me.fontSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set
                Me.rotationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set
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
    Partial Public Class CustomLabelPosition
        
        ''' <summary>
        ''' X is text typed as nonNegativeInteger and is omitted when Nothing. Y is an Integer with
        ''' no Specified flag, so it is always written. An unset Y goes out as 0, and a negative
        ''' Integer is not refused here. For example, a new position with only X = "10" is written
        ''' as X 10 and Y 0.
        ''' </summary>
        Private xField As String
        
        Private yField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property X() As String
            Get
                Return Me.xField
            End Get
            Set
                Me.xField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Y() As Integer
            Get
                Return Me.yField
            End Get
            Set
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
    Partial Public Class CustomLabelGraphicEntry
        
        ''' <summary>
        ''' PrinterGraphicId and FileGraphicFullName are both optional strings, each omitted when
        ''' Nothing. This class does not require either one or forbid both.
        ''' </summary>
        Private positionField As CustomLabelPosition
        
        Private printerGraphicIdField As String
        
        Private fileGraphicFullNameField As String
        
        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrinterGraphicId() As String
            Get
                Return Me.printerGraphicIdField
            End Get
            Set
                Me.printerGraphicIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FileGraphicFullName() As String
            Get
                Return Me.fileGraphicFullNameField
            End Get
            Set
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
    Partial Public Class CustomLabelBoxEntry
        
        ''' <summary>
        ''' Both corners are optional references. Nothing here checks that TopLeftCorner actually
        ''' lies above and left of BottomRightCorner.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition
        
        Private bottomRightCornerField As CustomLabelPosition
        
        '''<remarks/>
        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set
                Me.topLeftCornerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set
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
    Partial Public Class CustomLabelTextBoxEntry
        
        ''' <summary>
        ''' Carries the same text members as CustomLabelTextEntry, plus the two corners. They are
        ''' written in declaration order: corners, Position, Format, DataFields, then the font and
        ''' rotation members.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition
        
        Private bottomRightCornerField As CustomLabelPosition
        
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        Private dataFieldsField() As String
        
        Private thermalFontIdField As String
        
        Private fontNameField As String
        
        ''' <summary>
        ''' FontSize is text typed as positiveInteger, as in CustomLabelTextEntry.
        ''' </summary>
        Private fontSizeField As String
        
        Private rotationField As RotationType
        
        Private rotationFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set
                Me.topLeftCornerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set
                Me.bottomRightCornerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>  _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set
                Me.dataFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set
                Me.thermalFontIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set
                Me.fontNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set
                Me.fontSizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set
                Me.rotationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set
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
    Partial Public Class CustomLabelBarcodeEntry
        
        ''' <summary>
        ''' BarHeight and ThinBarWidth are Integers with Specified flags. BarcodeSymbology has no
        ''' flag, so it is always written and falls back to the enum's zero value when unset.
        ''' </summary>
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        Private dataFieldsField() As String
        
        Private barHeightField As Integer
        
        ''' <summary>
        ''' BarHeight is written only when this is True. An unflagged 0 is never sent.
        ''' </summary>
        Private barHeightFieldSpecified As Boolean
        
        Private thinBarWidthField As Integer
        
        ''' <summary>
        ''' ThinBarWidth is written only when this is True.
        ''' </summary>
        Private thinBarWidthFieldSpecified As Boolean
        
        ''' <summary>
        ''' There is no Specified flag for this field, so it is always part of the element.
        ''' </summary>
        Private barcodeSymbologyField As BarcodeSymbologyType
        
        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>  _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set
                Me.dataFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BarHeight() As Integer
            Get
                Return Me.barHeightField
            End Get
            Set
                Me.barHeightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BarHeightSpecified() As Boolean
            Get
                Return Me.barHeightFieldSpecified
            End Get
            Set
                Me.barHeightFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThinBarWidth() As Integer
            Get
                Return Me.thinBarWidthField
            End Get
            Set
                Me.thinBarWidthField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ThinBarWidthSpecified() As Boolean
            Get
                Return Me.thinBarWidthFieldSpecified
            End Get
            Set
                Me.thinBarWidthFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BarcodeSymbology() As BarcodeSymbologyType
            Get
                Return Me.barcodeSymbologyField
            End Get
            Set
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
    Partial Public Class ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' Has the same four members as DocTabZoneSpecification, minus Justification. It is a
        ''' separate type, so the two cannot be used in each other's place. ZoneNumber is again
        ''' positiveInteger text.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class RegulatoryLabelContentDetail
        
        ''' <summary>
        ''' Type is sent only when TypeSpecified is True. Each GenerationOptions value becomes its
        ''' own repeated element, and an array that is Nothing or empty sends none.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class AdditionalLabelsDetail
        
        ''' <summary>
        ''' Type has no Specified flag, so it is always written, with the enum's zero value if
        ''' unset. Count is nonNegativeInteger text, so "0" is in range and a value of Nothing omits
        ''' the element.
        ''' </summary>
        Private typeField As AdditionalLabelsType
        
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShippingDocumentSpecification
        
        ''' <summary>
        ''' Each requested type becomes its own ShippingDocumentTypes element. Setting one of the
        ''' detail members below does not add its type to this array; the two are not linked in this
        ''' class. Detail members left as Nothing are omitted.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType
        
        Private certificateOfOriginField As CertificateOfOriginDetail
        
        Private commercialInvoiceDetailField As CommercialInvoiceDetail
        
        ''' <summary>
        ''' CustomPackageDocumentDetail and CustomShipmentDocumentDetail hold the same item type.
        ''' Only the element name differs, so the array an entry goes into sets where the service
        ''' receives it.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CertificateOfOriginDetail
        
        ''' <summary>
        ''' DocumentFormat is a reference type and is omitted when Nothing. Each CustomerImageUsages
        ''' entry is a repeated sibling element with no wrapper.
        ''' </summary>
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
    
End Namespace
