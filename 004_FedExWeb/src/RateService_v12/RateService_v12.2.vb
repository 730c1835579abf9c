Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization


Namespace RateService_v12

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class ShippingDocumentDispositionDetail

        ''' <summary>
        ''' Each class is marked Serializable, so binary serialization copies the private fields,
        ''' including the Specified flags. DebuggerStepThrough makes the debugger step over these
        ''' accessors. The XmlType namespace qualifies every element of these types, so it must
        ''' match the namespace used in the service's messages, or the elements will not be read.
        ''' </summary>
        Private dispositionTypeField As ShippingDocumentDispositionType

        ''' <summary>
        ''' An enum is a value type and can never be Nothing, so XmlSerializer writes
        ''' DispositionType only while this flag is True. A new instance starts with it False, which
        ''' means setting DispositionType alone sends nothing. On reading, the flag becomes True
        ''' only when the element was present. That is how an absent value is told apart from the
        ''' enum's first member, which is also the default.
        ''' </summary>
        Private dispositionTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Grouping is sent only while GroupingSpecified is True, under the same rule as
        ''' DispositionType.
        ''' </summary>
        Private groupingField As ShippingDocumentGroupingType

        Private groupingFieldSpecified As Boolean

        ''' <summary>
        ''' EMailDetail and PrintDetail are each written whenever they are not Nothing. Nothing in
        ''' this class checks them against DispositionType.
        ''' </summary>
        Private eMailDetailField As ShippingDocumentEMailDetail

        Private printDetailField As ShippingDocumentPrintDetail

        '''<remarks/>
        Public Property DispositionType() As ShippingDocumentDispositionType
            Get
                Return Me.dispositionTypeField
            End Get
            Set(ByVal value As ShippingDocumentDispositionType)
                Me.dispositionTypeField = value
            End Set
        End Property

        '''<remarks/>
        <XmlIgnoreAttribute()> _
        Public Property DispositionTypeSpecified() As Boolean
            Get
                Return Me.dispositionTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dispositionTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Grouping() As ShippingDocumentGroupingType
            Get
                Return Me.groupingField
            End Get
            Set(ByVal value As ShippingDocumentGroupingType)
                Me.groupingField = value
            End Set
        End Property

        '''<remarks/>
        <XmlIgnoreAttribute()> _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.groupingFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property EMailDetail() As ShippingDocumentEMailDetail
            Get
                Return Me.eMailDetailField
            End Get
            Set(ByVal value As ShippingDocumentEMailDetail)
                Me.eMailDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PrintDetail() As ShippingDocumentPrintDetail
            Get
                Return Me.printDetailField
            End Get
            Set(ByVal value As ShippingDocumentPrintDetail)
                Me.printDetailField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class ShippingDocumentEMailDetail

        ''' <summary>
        ''' Each recipient becomes its own EMailRecipients element directly inside the parent, with
        ''' no wrapper element. For example, two recipients give two sibling EMailRecipients
        ''' elements in array order. A Nothing array and an empty array both write no element at
        ''' all.
        ''' </summary>
        Private eMailRecipientsField() As ShippingDocumentEMailRecipient

        ''' <summary>
        ''' This Grouping uses a different enum type from the Grouping on
        ''' ShippingDocumentDispositionDetail. It is sent only while GroupingSpecified is True.
        ''' </summary>
        Private groupingField As ShippingDocumentEMailGroupingType

        Private groupingFieldSpecified As Boolean

        ''' <summary>
        ''' Localization is omitted when Nothing.
        ''' </summary>
        Private localizationField As Localization

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EMailRecipients")> _
        Public Property EMailRecipients() As ShippingDocumentEMailRecipient()
            Get
                Return Me.eMailRecipientsField
            End Get
            Set(ByVal value() As ShippingDocumentEMailRecipient)
                Me.eMailRecipientsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Grouping() As ShippingDocumentEMailGroupingType
            Get
                Return Me.groupingField
            End Get
            Set(ByVal value As ShippingDocumentEMailGroupingType)
                Me.groupingField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.groupingFieldSpecified = value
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
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class ShippingDocumentEMailRecipient

        ''' <summary>
        ''' RecipientType is sent only while RecipientTypeSpecified is True. Address is a String and
        ''' is omitted when Nothing, so a recipient can be written with either part missing.
        ''' </summary>
        Private recipientTypeField As EMailNotificationRecipientType

        Private recipientTypeFieldSpecified As Boolean

        Private addressField As String

        '''<remarks/>
        Public Property RecipientType() As EMailNotificationRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set(ByVal value As EMailNotificationRecipientType)
                Me.recipientTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RecipientTypeSpecified() As Boolean
            Get
                Return Me.recipientTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.recipientTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set(ByVal value As String)
                Me.addressField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class ShippingDocumentPrintDetail

        ''' <summary>
        ''' PrinterId is omitted when Nothing. An empty string is still written as an empty element.
        ''' </summary>
        Private printerIdField As String

        '''<remarks/>
        Public Property PrinterId() As String
            Get
                Return Me.printerIdField
            End Get
            Set(ByVal value As String)
                Me.printerIdField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class LinearMeasure

        ''' <summary>
        ''' Decimal keeps the digits exactly as assigned, so a value such as 0.1 is sent without
        ''' binary rounding. The value is written only while ValueSpecified is True, so a Value of 0
        ''' with the flag False sends nothing.
        ''' </summary>
        Private valueField As Decimal

        Private valueFieldSpecified As Boolean

        ''' <summary>
        ''' Units has its own flag, independent of ValueSpecified. Sending Value with UnitsSpecified
        ''' False writes a number with no unit element, and the reverse writes a unit with no
        ''' number.
        ''' </summary>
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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class FreightAddressLabelDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' Copies is held as a String because the element type is xsd:nonNegativeInteger, which has
        ''' no upper bound in the schema. The text must be digits only, for example "2". Nothing
        ''' omits the element, which keeps an absent count distinct from "0".
        ''' </summary>
        Private copiesField As String

        ''' <summary>
        ''' StartingPosition and CustomContentPosition are enums, and each needs its Specified flag
        ''' set to True before it is sent.
        ''' </summary>
        Private startingPositionField As PageQuadrantType

        Private startingPositionFieldSpecified As Boolean

        Private docTabContentField As DocTabContent

        Private customContentPositionField As RelativeVerticalPositionType

        Private customContentPositionFieldSpecified As Boolean

        ''' <summary>
        ''' CustomContent is omitted when Nothing, independently of CustomContentPositionSpecified.
        ''' </summary>
        Private customContentField As CustomLabelDetail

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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property Copies() As String
            Get
                Return Me.copiesField
            End Get
            Set(ByVal value As String)
                Me.copiesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property StartingPosition() As PageQuadrantType
            Get
                Return Me.startingPositionField
            End Get
            Set(ByVal value As PageQuadrantType)
                Me.startingPositionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property StartingPositionSpecified() As Boolean
            Get
                Return Me.startingPositionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.startingPositionFieldSpecified = value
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
        Public Property CustomContentPosition() As RelativeVerticalPositionType
            Get
                Return Me.customContentPositionField
            End Get
            Set(ByVal value As RelativeVerticalPositionType)
                Me.customContentPositionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CustomContentPositionSpecified() As Boolean
            Get
                Return Me.customContentPositionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.customContentPositionFieldSpecified = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DocTabContent

        ''' <summary>
        ''' DocTabContentType is sent only while DocTabContentTypeSpecified is True. Zone001 and
        ''' Barcoded are each written whenever they are not Nothing, whatever the content type is.
        ''' </summary>
        Private docTabContentTypeField As DocTabContentType

        Private docTabContentTypeFieldSpecified As Boolean

        Private zone001Field() As DocTabZoneSpecification

        Private barcodedField As DocTabContentBarcoded

        '''<remarks/>
        Public Property DocTabContentType() As DocTabContentType
            Get
                Return Me.docTabContentTypeField
            End Get
            Set(ByVal value As DocTabContentType)
                Me.docTabContentTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DocTabContentTypeSpecified() As Boolean
            Get
                Return Me.docTabContentTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.docTabContentTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("DocTabZoneSpecifications", IsNullable:=False)> _
        Public Property Zone001() As DocTabZoneSpecification()
            Get
                ' Zone001 is written as a wrapper element named Zone001 with one
                ' DocTabZoneSpecifications child per array item, in array order. Nothing leaves
                ' out the wrapper completely, but an empty array still writes an empty Zone001
                ' element, so the two are not interchangeable. Because IsNullable is False, a
                ' Nothing entry in the array is skipped instead of being written as a nil element.
                Return Me.zone001Field
            End Get
            Set(ByVal value() As DocTabZoneSpecification)
                Me.zone001Field = value
            End Set
        End Property

        '''<remarks/>
        Public Property Barcoded() As DocTabContentBarcoded
            Get
                Return Me.barcodedField
            End Get
            Set(ByVal value As DocTabContentBarcoded)
                Me.barcodedField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DocTabZoneSpecification

        ''' <summary>
        ''' ZoneNumber is a String whose element type is positiveInteger, so it must be digits with
        ''' a value of at least 1. For example, "1" is valid and "0" is outside the range. Nothing
        ''' omits the element.
        ''' </summary>
        Private zoneNumberField As String

        Private headerField As String

        Private dataFieldField As String

        Private literalValueField As String

        ''' <summary>
        ''' Justification is sent only while JustificationSpecified is True. Header, DataField and
        ''' LiteralValue are Strings and are each omitted when Nothing.
        ''' </summary>
        Private justificationField As DocTabZoneJustificationType

        Private justificationFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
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

        '''<remarks/>
        Public Property Justification() As DocTabZoneJustificationType
            Get
                Return Me.justificationField
            End Get
            Set(ByVal value As DocTabZoneJustificationType)
                Me.justificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property JustificationSpecified() As Boolean
            Get
                Return Me.justificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.justificationFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DocTabContentBarcoded

        ''' <summary>
        ''' Symbology is sent only while SymbologySpecified is True. Specification reuses
        ''' DocTabZoneSpecification, so the same zone fields describe the barcoded content.
        ''' </summary>
        Private symbologyField As BarcodeSymbologyType

        Private symbologyFieldSpecified As Boolean

        Private specificationField As DocTabZoneSpecification

        '''<remarks/>
        Public Property Symbology() As BarcodeSymbologyType
            Get
                Return Me.symbologyField
            End Get
            Set(ByVal value As BarcodeSymbologyType)
                Me.symbologyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property SymbologySpecified() As Boolean
            Get
                Return Me.symbologyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.symbologyFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Specification() As DocTabZoneSpecification
            Get
                Return Me.specificationField
            End Get
            Set(ByVal value As DocTabZoneSpecification)
                Me.specificationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelDetail

        ''' <summary>
        ''' CoordinateUnits is sent only while CoordinateUnitsSpecified is True.
        ''' </summary>
        Private coordinateUnitsField As CustomLabelCoordinateUnits

        Private coordinateUnitsFieldSpecified As Boolean

        ''' <summary>
        ''' Each entry array is written as repeated elements named after the property, with no
        ''' wrapper, in array order. The five kinds are written as separate groups, in the order the
        ''' properties are declared, not interleaved.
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
            Set(ByVal value() As CustomLabelTextEntry)
                Me.textEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GraphicEntries")> _
        Public Property GraphicEntries() As CustomLabelGraphicEntry()
            Get
                Return Me.graphicEntriesField
            End Get
            Set(ByVal value() As CustomLabelGraphicEntry)
                Me.graphicEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BoxEntries")> _
        Public Property BoxEntries() As CustomLabelBoxEntry()
            Get
                Return Me.boxEntriesField
            End Get
            Set(ByVal value() As CustomLabelBoxEntry)
                Me.boxEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TextBoxEntries")> _
        Public Property TextBoxEntries() As CustomLabelTextBoxEntry()
            Get
                Return Me.textBoxEntriesField
            End Get
            Set(ByVal value() As CustomLabelTextBoxEntry)
                Me.textBoxEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BarcodeEntries")> _
        Public Property BarcodeEntries() As CustomLabelBarcodeEntry()
            Get
                Return Me.barcodeEntriesField
            End Get
            Set(ByVal value() As CustomLabelBarcodeEntry)
                Me.barcodeEntriesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelTextEntry

        Private positionField As CustomLabelPosition

        Private formatField As String

        ''' <summary>
        ''' DataFields is written as repeated DataFields elements in array order with no wrapper.
        ''' Both Nothing and an empty array write none.
        ''' </summary>
        Private dataFieldsField() As String

        Private thermalFontIdField As String

        Private fontNameField As String

        ''' <summary>
        ''' FontSize is a String whose element type is positiveInteger, so it must be at least "1".
        ''' Nothing omits the element.
        ''' </summary>
        Private fontSizeField As String

        ''' <summary>
        ''' Rotation is sent only while RotationSpecified is True. The default first enum member is
        ''' otherwise never written.
        ''' </summary>
        Private rotationField As RotationType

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
        <System.Xml.Serialization.XmlElementAttribute("DataFields")> _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value() As String)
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelPosition

        ''' <summary>
        ''' X and Y are left out by different rules. X is a String that is omitted when Nothing,
        ''' while Y is an Integer that is omitted unless YSpecified is True. With the defaults
        ''' nothing is sent, and Y = 0 counts as a coordinate only when YSpecified is True.
        ''' </summary>
        Private xField As String

        ''' <summary>
        ''' Integer allows negative values here, unlike X, whose element type is nonNegativeInteger.
        ''' </summary>
        Private yField As Integer

        Private yFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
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

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property YSpecified() As Boolean
            Get
                Return Me.yFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.yFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelGraphicEntry

        ''' <summary>
        ''' PrinterGraphicId and FileGraphicFullName are both written whenever they are not Nothing.
        ''' Nothing here requires exactly one of them.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelBoxEntry

        ''' <summary>
        ''' The two corners are independent references. Assigning the same CustomLabelPosition
        ''' instance to both stores one shared object, so a later change to it moves both corners.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelTextBoxEntry

        ''' <summary>
        ''' The two corners and Position are each written only when not Nothing, independently of
        ''' one another. This type combines the corner pair of a box entry with the text settings of
        ''' a text entry.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition

        Private bottomRightCornerField As CustomLabelPosition

        Private positionField As CustomLabelPosition

        Private formatField As String

        Private dataFieldsField() As String

        Private thermalFontIdField As String

        Private fontNameField As String

        Private fontSizeField As String

        Private rotationField As RotationType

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
        <System.Xml.Serialization.XmlElementAttribute("DataFields")> _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value() As String)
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomLabelBarcodeEntry

        Private positionField As CustomLabelPosition

        Private formatField As String

        ''' <summary>
        ''' DataFields is written as repeated DataFields elements in array order. Nothing and an
        ''' empty array both write none.
        ''' </summary>
        Private dataFieldsField() As String

        ''' <summary>
        ''' BarHeight and ThinBarWidth are Integers, each with its own Specified flag. A value of 0,
        ''' which is also the default, is written only when the matching flag is True.
        ''' </summary>
        Private barHeightField As Integer

        Private barHeightFieldSpecified As Boolean

        Private thinBarWidthField As Integer

        Private thinBarWidthFieldSpecified As Boolean

        ''' <summary>
        ''' BarcodeSymbology is sent only while BarcodeSymbologySpecified is True.
        ''' </summary>
        Private barcodeSymbologyField As BarcodeSymbologyType

        Private barcodeSymbologyFieldSpecified As Boolean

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
        <System.Xml.Serialization.XmlElementAttribute("DataFields")> _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value() As String)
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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property BarcodeSymbologySpecified() As Boolean
            Get
                Return Me.barcodeSymbologyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.barcodeSymbologyFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DangerousGoodsShippersDeclarationDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' Each usage becomes a CustomerImageUsages element with no wrapper, in array order.
        ''' Nothing and an empty array both write none.
        ''' </summary>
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
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value() As CustomerImageUsage)
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class CustomerImageUsage

        ''' <summary>
        ''' Type and Id are both value types with their own Specified flags, so a usage with neither
        ''' flag set serializes as an empty element.
        ''' </summary>
        Private typeField As CustomerImageUsageType

        Private typeFieldSpecified As Boolean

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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class Op900Detail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' Reference is sent only while ReferenceSpecified is True.
        ''' </summary>
        Private referenceField As CustomerReferenceType

        Private referenceFieldSpecified As Boolean

        ''' <summary>
        ''' CustomerImageUsages is flattened into repeated elements in array order. Nothing and an
        ''' empty array both write none.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage

        Private signatureNameField As String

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
        Public Property Reference() As CustomerReferenceType
            Get
                Return Me.referenceField
            End Get
            Set(ByVal value As CustomerReferenceType)
                Me.referenceField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ReferenceSpecified() As Boolean
            Get
                Return Me.referenceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.referenceFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value() As CustomerImageUsage)
                Me.customerImageUsagesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set(ByVal value As String)
                Me.signatureNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class NaftaProducer

        ''' <summary>
        ''' Id and Producer are each omitted when Nothing.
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

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class NaftaCertificateOfOriginDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' BlanketPeriod is omitted when Nothing. When it is present, its Begins and Ends still
        ''' need their own Specified flags.
        ''' </summary>
        Private blanketPeriodField As DateRange

        ''' <summary>
        ''' ImporterSpecification and ProducerSpecification are enums, and each is sent only while
        ''' its Specified flag is True.
        ''' </summary>
        Private importerSpecificationField As NaftaImporterSpecificationType

        Private importerSpecificationFieldSpecified As Boolean

        Private signatureContactField As Contact

        Private producerSpecificationField As NaftaProducerSpecificationType

        Private producerSpecificationFieldSpecified As Boolean

        ''' <summary>
        ''' Producers and CustomerImageUsages are each flattened into repeated elements in array
        ''' order. Nothing and an empty array write none.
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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ProducerSpecificationSpecified() As Boolean
            Get
                Return Me.producerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.producerSpecificationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Producers")> _
        Public Property Producers() As NaftaProducer()
            Get
                Return Me.producersField
            End Get
            Set(ByVal value() As NaftaProducer)
                Me.producersField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value() As CustomerImageUsage)
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class DateRange

        ''' <summary>
        ''' Begins and Ends use DataType date, so only the calendar day is written and any time of
        ''' day on the Date value is dropped. Each is sent only while its Specified flag is True.
        ''' Otherwise the default Date.MinValue stays local and no element is written.
        ''' </summary>
        Private beginsField As Date

        Private beginsFieldSpecified As Boolean

        Private endsField As Date

        Private endsFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property Begins() As Date
            Get
                Return Me.beginsField
            End Get
            Set(ByVal value As Date)
                Me.beginsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property BeginsSpecified() As Boolean
            Get
                Return Me.beginsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.beginsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property Ends() As Date
            Get
                Return Me.endsField
            End Get
            Set(ByVal value As Date)
                Me.endsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property EndsSpecified() As Boolean
            Get
                Return Me.endsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.endsFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class GeneralAgencyAgreementDetail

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

End Namespace
