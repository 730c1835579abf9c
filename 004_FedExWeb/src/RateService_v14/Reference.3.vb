Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v14
    
    ''' <summary>
    ''' Every class below follows the same XmlSerializer mapping. Elements are qualified with the
    ''' rate v18 namespace, so a different namespace would stop them matching the service's XML.
    ''' Serializable also lets binary formatters copy instances. DebuggerStepThrough makes the
    ''' debugger skip these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentDispositionDetail
        
        Private dispositionTypeField As ShippingDocumentDispositionType
        
        ''' <summary>
        ''' DispositionType is an enum, so it can never be Nothing. XmlSerializer writes its element
        ''' only while this flag is True, and sets the flag True when it reads a reply that contains
        ''' the element. Assigning DispositionType without setting the flag sends nothing.
        ''' </summary>
        Private dispositionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Grouping follows the same rule and is omitted unless GroupingSpecified is True. It has
        ''' no ordering dependency on DispositionType, and nothing here requires the two to be sent
        ''' together.
        ''' </summary>
        Private groupingField As ShippingDocumentGroupingType
        
        Private groupingFieldSpecified As Boolean
        
        ''' <summary>
        ''' EMailDetail and PrintDetail are reference types without Specified flags, so a Nothing
        ''' value simply leaves the element out. Nothing in this class stops both from being set, or
        ''' ties either one to the chosen DispositionType.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentEMailDetail
        
        ''' <summary>
        ''' XmlElement on an array flattens it. Each recipient becomes its own EMailRecipients
        ''' element directly inside the parent, with no wrapper, so three recipients give three
        ''' sibling elements. A Nothing or empty array writes no element at all.
        ''' </summary>
        Private eMailRecipientsField() As ShippingDocumentEMailRecipient
        
        ''' <summary>
        ''' The e-mail Grouping is a separate enum from the disposition Grouping and has its own
        ''' flag.
        ''' </summary>
        Private groupingField As ShippingDocumentEMailGroupingType
        
        Private groupingFieldSpecified As Boolean
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentEMailRecipient
        
        ''' <summary>
        ''' RecipientType is sent only when RecipientTypeSpecified is True. Address is omitted when
        ''' Nothing, and its text is not checked here.
        ''' </summary>
        Private recipientTypeField As EMailNotificationRecipientType
        
        Private recipientTypeFieldSpecified As Boolean
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentPrintDetail
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class LinearMeasure
        
        ''' <summary>
        ''' Value and Units are gated independently. A measure with Value 12.5 and ValueSpecified
        ''' True but UnitsSpecified False sends a number with no units. Both flags must be True for
        ''' a complete measure.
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
            Set
                Me.valueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set
                Me.unitsFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightAddressLabelDetail
        
        ''' <summary>
        ''' Format has no Specified flag because it is a reference type. A Nothing format omits the
        ''' element.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' Copies is a String because XmlSerializer maps the schema integer types to String.
        ''' Nothing in this class checks that the text is a non-negative whole number, so any text
        ''' assigned here is passed on as written. A Nothing value omits the element.
        ''' </summary>
        Private copiesField As String
        
        ''' <summary>
        ''' StartingPosition is omitted unless StartingPositionSpecified is True.
        ''' </summary>
        Private startingPositionField As PageQuadrantType
        
        Private startingPositionFieldSpecified As Boolean
        
        ''' <summary>
        ''' DocTabContent and CustomContent are references that are omitted when Nothing.
        ''' CustomContentPosition is sent only when its flag is True.
        ''' </summary>
        Private docTabContentField As DocTabContent
        
        Private customContentPositionField As RelativeVerticalPositionType
        
        Private customContentPositionFieldSpecified As Boolean
        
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Copies() As String
            Get
                Return Me.copiesField
            End Get
            Set
                Me.copiesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StartingPosition() As PageQuadrantType
            Get
                Return Me.startingPositionField
            End Get
            Set
                Me.startingPositionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StartingPositionSpecified() As Boolean
            Get
                Return Me.startingPositionFieldSpecified
            End Get
            Set
                Me.startingPositionFieldSpecified = value
            End Set
        End Property
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class DocTabContent
        
        ''' <summary>
        ''' DocTabContentType is omitted unless DocTabContentTypeSpecified is True. Zone001 and
        ''' Barcoded are sent whenever they are not Nothing, whatever type is chosen.
        ''' </summary>
        Private docTabContentTypeField As DocTabContentType
        
        Private docTabContentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Zone001 is the only array here mapped with XmlArrayItem instead of XmlElement. It is
        ''' written as one Zone001 wrapper element with a DocTabZoneSpecifications child per entry.
        ''' A Nothing array omits the wrapper, while an empty array still writes an empty wrapper.
        ''' IsNullable False means entries are never written as xsi:nil items.
        ''' </summary>
        Private zone001Field() As DocTabZoneSpecification
        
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
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocTabContentTypeSpecified() As Boolean
            Get
                Return Me.docTabContentTypeFieldSpecified
            End Get
            Set
                Me.docTabContentTypeFieldSpecified = value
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class DocTabZoneSpecification
        
        ''' <summary>
        ''' ZoneNumber is held as a String under the schema positiveInteger type. A "0" or
        ''' non-numeric text is not rejected here, and duplicate zone numbers across entries are not
        ''' detected.
        ''' </summary>
        Private zoneNumberField As String
        
        Private headerField As String
        
        ''' <summary>
        ''' DataField and LiteralValue are independent strings. Both, one or neither may be sent,
        ''' since each Nothing value is simply omitted.
        ''' </summary>
        Private dataFieldField As String
        
        Private literalValueField As String
        
        ''' <summary>
        ''' Justification is omitted unless JustificationSpecified is True.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class DocTabContentBarcoded
        
        ''' <summary>
        ''' Symbology is omitted unless SymbologySpecified is True.
        ''' </summary>
        Private symbologyField As BarcodeSymbologyType
        
        Private symbologyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Specification reuses the zone type, so its ZoneNumber carries the same unchecked
        ''' positiveInteger text.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelDetail
        
        ''' <summary>
        ''' CoordinateUnits is sent only while CoordinateUnitsSpecified is True. Without it the
        ''' label positions travel with no stated unit.
        ''' </summary>
        Private coordinateUnitsField As CustomLabelCoordinateUnits
        
        Private coordinateUnitsFieldSpecified As Boolean
        
        ''' <summary>
        ''' The five entry arrays below are each flattened into repeated elements named after the
        ''' property. An empty or Nothing array writes nothing for that kind of entry.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelTextEntry
        
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        ''' <summary>
        ''' Each DataFields string is written as its own sibling DataFields element. Their order in
        ''' the array is the order they appear in the XML.
        ''' </summary>
        Private dataFieldsField() As String
        
        Private thermalFontIdField As String
        
        Private fontNameField As String
        
        ''' <summary>
        ''' FontSize is a String under the schema positiveInteger type, and is not range-checked
        ''' here.
        ''' </summary>
        Private fontSizeField As String
        
        ''' <summary>
        ''' Rotation is sent only when RotationSpecified is True, so an unflagged entry carries no
        ''' rotation element.
        ''' </summary>
        Private rotationField As RotationType
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelPosition
        
        ''' <summary>
        ''' X is a String limited by the schema to non-negative integers, and is written whenever it
        ''' is not Nothing. Nothing here converts or checks the text.
        ''' </summary>
        Private xField As String
        
        ''' <summary>
        ''' Y is an Integer gated by YSpecified, unlike X. A position with only X assigned sends no
        ''' Y element, and a Y of 0 with the flag False is indistinguishable from no Y.
        ''' </summary>
        Private yField As Integer
        
        Private yFieldSpecified As Boolean
        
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property YSpecified() As Boolean
            Get
                Return Me.yFieldSpecified
            End Get
            Set
                Me.yFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelGraphicEntry
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelBoxEntry
        
        ''' <summary>
        ''' The two corners are independent positions. Nothing here checks that the top-left corner
        ''' actually lies above and left of the bottom-right one.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelTextBoxEntry
        
        ''' <summary>
        ''' A text box entry carries both corner positions and a separate Position. Each is omitted
        ''' when Nothing, and nothing here decides which of them the service uses or enforces that
        ''' any is set.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition
        
        Private bottomRightCornerField As CustomLabelPosition
        
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        ''' <summary>
        ''' Each DataFields string is written as its own sibling DataFields element, in array order.
        ''' </summary>
        Private dataFieldsField() As String
        
        Private thermalFontIdField As String
        
        Private fontNameField As String
        
        ''' <summary>
        ''' FontSize is a String under the schema positiveInteger type, and is not range-checked
        ''' here.
        ''' </summary>
        Private fontSizeField As String
        
        ''' <summary>
        ''' Rotation is sent only when RotationSpecified is True.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelBarcodeEntry
        
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        ''' <summary>
        ''' Each DataFields string is written as its own sibling DataFields element, in array order.
        ''' </summary>
        Private dataFieldsField() As String
        
        ''' <summary>
        ''' BarHeight and ThinBarWidth are Integers sent only while their Specified flags are True.
        ''' Leaving a flag False omits the element entirely, whereas setting it True with the
        ''' default sends an explicit 0.
        ''' </summary>
        Private barHeightField As Integer
        
        Private barHeightFieldSpecified As Boolean
        
        Private thinBarWidthField As Integer
        
        Private thinBarWidthFieldSpecified As Boolean
        
        ''' <summary>
        ''' BarcodeSymbology follows the same flag rule. When the flag is False, no symbology
        ''' element accompanies the entry.
        ''' </summary>
        Private barcodeSymbologyField As BarcodeSymbologyType
        
        Private barcodeSymbologyFieldSpecified As Boolean
        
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BarcodeSymbologySpecified() As Boolean
            Get
                Return Me.barcodeSymbologyFieldSpecified
            End Get
            Set
                Me.barcodeSymbologyFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class DangerousGoodsShippersDeclarationDetail
        
        ''' <summary>
        ''' Format is omitted when Nothing.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' CustomerImageUsages is flattened into repeated CustomerImageUsages elements, and a
        ''' Nothing or empty array sends none.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomerImageUsage
        
        ''' <summary>
        ''' Type and Id are gated separately. A usage with only IdSpecified True sends an image id
        ''' with no usage type.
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
        Public Property Id() As ImageId
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IdSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Op900Detail
        
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' Reference is sent only while ReferenceSpecified is True. Format, CustomerImageUsages and
        ''' SignatureName are omitted when Nothing.
        ''' </summary>
        Private referenceField As CustomerReferenceType
        
        Private referenceFieldSpecified As Boolean
        
        ''' <summary>
        ''' CustomerImageUsages is flattened into repeated CustomerImageUsages elements.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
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
        Public Property Reference() As CustomerReferenceType
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceSpecified() As Boolean
            Get
                Return Me.referenceFieldSpecified
            End Get
            Set
                Me.referenceFieldSpecified = value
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
        
        '''<remarks/>
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class NaftaProducer
        
        ''' <summary>
        ''' Id and Producer are both optional strings or references, and each is omitted when
        ''' Nothing.
        ''' </summary>
        Private idField As String
        
        Private producerField As Party
        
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
        Public Property Producer() As Party
            Get
                Return Me.producerField
            End Get
            Set
                Me.producerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class NaftaCertificateOfOriginDetail
        
        ''' <summary>
        ''' Format and SignatureContact are references omitted when Nothing. The two specification
        ''' enums below each need their Specified flag to be sent.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' BlanketPeriod is omitted when Nothing. When present, its bounds follow the DateRange
        ''' flag rules.
        ''' </summary>
        Private blanketPeriodField As DateRange
        
        Private importerSpecificationField As NaftaImporterSpecificationType
        
        Private importerSpecificationFieldSpecified As Boolean
        
        Private signatureContactField As Contact
        
        Private producerSpecificationField As NaftaProducerSpecificationType
        
        Private producerSpecificationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Producers is flattened into repeated Producers elements. Duplicate Id values are not
        ''' detected here.
        ''' </summary>
        Private producersField() As NaftaProducer
        
        ''' <summary>
        ''' CustomerImageUsages is flattened into repeated CustomerImageUsages elements.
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
        Public Property BlanketPeriod() As DateRange
            Get
                Return Me.blanketPeriodField
            End Get
            Set
                Me.blanketPeriodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImporterSpecification() As NaftaImporterSpecificationType
            Get
                Return Me.importerSpecificationField
            End Get
            Set
                Me.importerSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImporterSpecificationSpecified() As Boolean
            Get
                Return Me.importerSpecificationFieldSpecified
            End Get
            Set
                Me.importerSpecificationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureContact() As Contact
            Get
                Return Me.signatureContactField
            End Get
            Set
                Me.signatureContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProducerSpecification() As NaftaProducerSpecificationType
            Get
                Return Me.producerSpecificationField
            End Get
            Set
                Me.producerSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProducerSpecificationSpecified() As Boolean
            Get
                Return Me.producerSpecificationFieldSpecified
            End Get
            Set
                Me.producerSpecificationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Producers")>  _
        Public Property Producers() As NaftaProducer()
            Get
                Return Me.producersField
            End Get
            Set
                Me.producersField = value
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
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DateRange
        
        ''' <summary>
        ''' Begins and Ends use the schema date type, so only the calendar date is written. A value
        ''' carrying a time of 23:30 sends just its day, and reading it back yields midnight. Begins
        ''' and Ends are not compared here, so an end before the start is not caught.
        ''' </summary>
        Private beginsField As Date
        
        ''' <summary>
        ''' Date cannot be Nothing, so BeginsSpecified and EndsSpecified decide whether each bound
        ''' is sent. Setting a flag True without assigning the date sends Date.MinValue. A range may
        ''' carry one bound, both or neither.
        ''' </summary>
        Private beginsFieldSpecified As Boolean
        
        Private endsField As Date
        
        Private endsFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Begins() As Date
            Get
                Return Me.beginsField
            End Get
            Set
                Me.beginsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BeginsSpecified() As Boolean
            Get
                Return Me.beginsFieldSpecified
            End Get
            Set
                Me.beginsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Ends() As Date
            Get
                Return Me.endsField
            End Get
            Set
                Me.endsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EndsSpecified() As Boolean
            Get
                Return Me.endsFieldSpecified
            End Get
            Set
                Me.endsFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class GeneralAgencyAgreementDetail
        
        ''' <summary>
        ''' Format is the only member of this class. A Nothing value sends an empty agreement
        ''' element.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
    End Class
    
End Namespace
