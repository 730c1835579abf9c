' Holds the data for one part of the rate service's XML messages: how shipping documents are
' delivered by email or printer, freight address labels with doc-tab and custom label layouts,
' linear measures, date ranges and several trade-document details. The classes nest by reference.
' A disposition detail points to email and print details, a freight label detail holds doc-tab
' content and a custom label detail, and every custom label entry is placed through
' CustomLabelPosition objects. No class has logic beyond storing what it is given. XmlSerializer
' decides what is written from the attributes and from each paired Specified flag. A caller builds
' the object graph and sets the Specified flag for every value-type member it wants sent before
' the graph is serialized. Option Strict Off allows implicit narrowing conversions and late
' binding across the whole file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateOne_v15
    
    ''' <summary>
    ''' Every class in this file carries the same XmlType namespace, so all their elements are
    ''' written and matched in the rate schema's namespace; moving one class to another namespace
    ''' would make its elements stop matching on read. Serializable also allows the objects to be
    ''' runtime-serialized, and DebuggerStepThrough makes the debugger step over these plain
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentDispositionDetail
        
        ''' <summary>
        ''' Groups a disposition type, a grouping, and optional email and print sub-details; the
        ''' class itself does not require either sub-detail or tie them to the chosen type.
        ''' </summary>
        Private dispositionTypeField As ShippingDocumentDispositionType
        
        ''' <summary>
        ''' An enum is a value type and cannot be Nothing, so XmlSerializer writes DispositionType
        ''' only when this flag is True and sets it to True when the element is read. A new instance
        ''' holds False, so the enum's default member is not sent by accident.
        ''' </summary>
        Private dispositionTypeFieldSpecified As Boolean
        
        Private groupingField As ShippingDocumentGroupingType
        
        ''' <summary>
        ''' Works like the disposition flag: Grouping is omitted from the XML until this is set to
        ''' True, whatever value Grouping holds.
        ''' </summary>
        Private groupingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members need no Specified flag; when this is Nothing the EMailDetail
        ''' element is simply left out of the output.
        ''' </summary>
        Private eMailDetailField As ShippingDocumentEMailDetail
        
        Private printDetailField As ShippingDocumentPrintDetail
        
        '''<remarks/>
        Public Property DispositionType() As ShippingDocumentDispositionType
            Get
                Return Me.dispositionTypeField
            End Get
            Set
                ' Assigning a disposition type here does not touch DispositionTypeSpecified, so a
                ' caller who sets only this property sends nothing; both must be set for the
                ' element to appear.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentEMailDetail
        
        ''' <summary>
        ''' Because the property uses XmlElement rather than XmlArray, each recipient is written as
        ''' its own EMailRecipients element directly inside the email detail with no wrapper
        ''' element. Two recipients give two sibling EMailRecipients elements, and a Nothing or
        ''' empty array gives none.
        ''' </summary>
        Private eMailRecipientsField() As ShippingDocumentEMailRecipient
        
        Private groupingField As ShippingDocumentEMailGroupingType
        
        ''' <summary>
        ''' Controls whether Grouping is written, as with the other Specified flags; False leaves
        ''' the element out.
        ''' </summary>
        Private groupingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Left as Nothing, no Localization element is written for this email detail.
        ''' </summary>
        Private localizationField As Localization
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EMailRecipients")>  _
        Public Property EMailRecipients() As ShippingDocumentEMailRecipient()
            Get
                Return Me.eMailRecipientsField
            End Get
            Set
                ' The setter stores the caller's array reference without copying it, so later
                ' changes to that array's items show up in what is serialized.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentEMailRecipient
        
        ''' <summary>
        ''' Pairs a recipient type enum, written only when its flag is True, with an address string.
        ''' </summary>
        Private recipientTypeField As EMailNotificationRecipientType
        
        Private recipientTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The address is kept as plain text with no format check in this class; Nothing omits the
        ''' Address element.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentPrintDetail
        
        ''' <summary>
        ''' With PrinterId left as Nothing, a PrintDetail that is itself set still serializes as an
        ''' empty element, so the presence of the print detail and the presence of a printer id are
        ''' separate choices.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class LinearMeasure
        
        ''' <summary>
        ''' A Decimal always holds a number, zero by default, so ValueSpecified decides whether it
        ''' is sent. For example, Value = 12.5 with ValueSpecified False writes no Value element;
        ''' setting the flag to True writes Value with text 12.5.
        ''' </summary>
        Private valueField As Decimal
        
        Private valueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Units is independent of Value: each has its own flag, so a measure can be sent with a
        ''' value and no units, or units and no value.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightAddressLabelDetail
        
        ''' <summary>
        ''' Describes a freight address label: format, copy count, starting quadrant, doc-tab
        ''' content, and custom content with its vertical position.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' The copy count is held as a string marked nonNegativeInteger for the schema, not as a
        ''' number. The text is stored unchanged, for example "2" is written as Copies with text 2,
        ''' and this class applies no range check; Nothing omits the element.
        ''' </summary>
        Private copiesField As String
        
        Private startingPositionField As PageQuadrantType
        
        ''' <summary>
        ''' StartingPosition is written only when this is True, so the enum's default quadrant is
        ''' never sent unless chosen.
        ''' </summary>
        Private startingPositionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference to a separate DocTabContent object; Nothing leaves the doc-tab element out.
        ''' </summary>
        Private docTabContentField As DocTabContent
        
        Private customContentPositionField As RelativeVerticalPositionType
        
        ''' <summary>
        ''' Gates CustomContentPosition the same way; the position may be sent even when
        ''' CustomContent is Nothing, since nothing here links the two.
        ''' </summary>
        Private customContentPositionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the custom label layout whose entries are placed by CustomLabelPosition
        ''' coordinates.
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Copies() As String
            Get
                Return Me.copiesField
            End Get
            Set
                ' Any string is accepted here, including text that is not a number; only the
                ' schema type name records the intended range.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DocTabContent
        
        ''' <summary>
        ''' Combines a content type selector with an optional zone list and an optional barcoded
        ''' section; the class does not check which parts match the chosen type.
        ''' </summary>
        Private docTabContentTypeField As DocTabContentType
        
        ''' <summary>
        ''' DocTabContentType is written only when this flag is True.
        ''' </summary>
        Private docTabContentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs Zone001, whose XmlArrayItem attribute makes the serializer write one wrapper
        ''' element named Zone001 containing a DocTabZoneSpecifications element per array item.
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
                ' The array reference is stored as given, not copied, so the caller and this
                ' object share the same items.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DocTabZoneSpecification
        
        ''' <summary>
        ''' Describes one doc-tab zone: its number, header text, a data field name or a literal
        ''' value, and an optional justification.
        ''' </summary>
        Private zoneNumberField As String
        
        Private headerField As String
        
        ''' <summary>
        ''' Both DataField and LiteralValue can be set at once; this class keeps them independent
        ''' and does not choose between them.
        ''' </summary>
        Private dataFieldField As String
        
        Private literalValueField As String
        
        Private justificationField As DocTabZoneJustificationType
        
        ''' <summary>
        ''' Justification is written only when this flag is True.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DocTabContentBarcoded
        
        ''' <summary>
        ''' Pairs a barcode symbology enum, gated by its own flag, with one zone specification that
        ''' the barcode content comes from.
        ''' </summary>
        Private symbologyField As BarcodeSymbologyType
        
        Private symbologyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reuses DocTabZoneSpecification for a single element, not an array, so only one zone can
        ''' back the barcode.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelDetail
        
        ''' <summary>
        ''' Holds the coordinate units and five separate lists of label entries. Each list is
        ''' written as repeated sibling elements under its own name, for example two text entries
        ''' and one box give two TextEntries elements and one BoxEntries element.
        ''' </summary>
        Private coordinateUnitsField As CustomLabelCoordinateUnits
        
        ''' <summary>
        ''' CoordinateUnits is omitted unless this flag is True, so the units the entries are
        ''' measured in are not stated by default.
        ''' </summary>
        Private coordinateUnitsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text entries; Nothing or an empty array writes no TextEntries elements.
        ''' </summary>
        Private textEntriesField() As CustomLabelTextEntry
        
        Private graphicEntriesField() As CustomLabelGraphicEntry
        
        Private boxEntriesField() As CustomLabelBoxEntry
        
        Private textBoxEntriesField() As CustomLabelTextBoxEntry
        
        ''' <summary>
        ''' Barcode entries, repeated flat like the other entry lists.
        ''' </summary>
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
                ' Each entry-list setter keeps the array reference it is given; replacing the
                ' array swaps the whole list, while editing its items changes the stored entries
                ' too.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelTextEntry
        
        ''' <summary>
        ''' One text item on a custom label: its position, a format string, the data fields it fills
        ''' from, font choice and size, and rotation.
        ''' </summary>
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        ''' <summary>
        ''' Each string in this array becomes its own DataFields element; three names give three
        ''' sibling elements.
        ''' </summary>
        Private dataFieldsField() As String
        
        ''' <summary>
        ''' ThermalFontId, FontName and FontSize are stored separately and may all be set; this
        ''' class does not prefer one font setting over another.
        ''' </summary>
        Private thermalFontIdField As String
        
        Private fontNameField As String
        
        ''' <summary>
        ''' Font size is text marked positiveInteger; "8" is written as FontSize with text 8, with
        ''' no numeric check here.
        ''' </summary>
        Private fontSizeField As String
        
        Private rotationField As RotationType
        
        ''' <summary>
        ''' Rotation is sent only when this flag is True; otherwise the element is left out.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelPosition
        
        ''' <summary>
        ''' X is a string marked nonNegativeInteger and is omitted when Nothing, while Y below is an
        ''' Integer with its own Specified flag, so the two coordinates are controlled in different
        ''' ways.
        ''' </summary>
        Private xField As String
        
        ''' <summary>
        ''' Y is an Integer and may hold any value, including negatives; X = "10" and Y = 20 with
        ''' YSpecified False writes only the X element.
        ''' </summary>
        Private yField As Integer
        
        ''' <summary>
        ''' Must be True for Y to reach the XML; reading a message that contains Y sets it to True.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelGraphicEntry
        
        ''' <summary>
        ''' Places a graphic either by an id known to the printer or by a file name; both are
        ''' optional strings and the class does not require exactly one.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelBoxEntry
        
        ''' <summary>
        ''' A rectangle given by two positions; nothing here checks that the top-left corner lies
        ''' above and left of the bottom-right one.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelTextBoxEntry
        
        ''' <summary>
        ''' Merges the box corners with all the members of a text entry, so one object carries both
        ''' the bounding rectangle and a separate text position.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition
        
        Private bottomRightCornerField As CustomLabelPosition
        
        ''' <summary>
        ''' Position is a third coordinate set, independent of the two corners; the class does not
        ''' require it to fall inside the box.
        ''' </summary>
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        Private dataFieldsField() As String
        
        Private thermalFontIdField As String
        
        Private fontNameField As String
        
        Private fontSizeField As String
        
        Private rotationField As RotationType
        
        ''' <summary>
        ''' Controls whether Rotation is written, as in the plain text entry.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomLabelBarcodeEntry
        
        ''' <summary>
        ''' One barcode on a custom label: position, format, data fields, bar height, thin bar width
        ''' and symbology, each value-type member gated by its own flag.
        ''' </summary>
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        Private dataFieldsField() As String
        
        ''' <summary>
        ''' Bar height is an Integer with no range limit here and is written only when
        ''' BarHeightSpecified is True.
        ''' </summary>
        Private barHeightField As Integer
        
        Private barHeightFieldSpecified As Boolean
        
        ''' <summary>
        ''' Thin bar width behaves the same way: set both the value and ThinBarWidthSpecified to
        ''' send it.
        ''' </summary>
        Private thinBarWidthField As Integer
        
        Private thinBarWidthFieldSpecified As Boolean
        
        Private barcodeSymbologyField As BarcodeSymbologyType
        
        ''' <summary>
        ''' BarcodeSymbology is omitted unless this is True, so a barcode entry can be sent without
        ''' naming a symbology.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DangerousGoodsShippersDeclarationDetail
        
        ''' <summary>
        ''' Holds a document format and a list of image usages, each written as its own
        ''' CustomerImageUsages element.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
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
    Public Class CustomerImageUsage
        
        ''' <summary>
        ''' Pairs a usage type with an image id; both are value types with their own Specified
        ''' flags, so either can be sent without the other.
        ''' </summary>
        Private typeField As CustomerImageUsageType
        
        Private typeFieldSpecified As Boolean
        
        Private idField As ImageId
        
        ''' <summary>
        ''' Id is written only when this flag is True; a usage with neither flag set serializes as
        ''' an empty element.
        ''' </summary>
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Op900Detail
        
        ''' <summary>
        ''' Holds a format, an optional reference type gated by its flag, image usages and a
        ''' signature name.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        Private referenceField As CustomerReferenceType
        
        Private referenceFieldSpecified As Boolean
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        ''' <summary>
        ''' Plain text, omitted when Nothing.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class NaftaProducer
        
        ''' <summary>
        ''' Pairs an id string with a Party; each is written only when not Nothing.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class NaftaCertificateOfOriginDetail
        
        ''' <summary>
        ''' Groups the certificate settings: format, an optional date range, importer and producer
        ''' specification enums with their flags, a signature contact, and the producer and
        ''' image-usage lists.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        ''' <summary>
        ''' Nothing here omits the whole date range; when set, each end of the range is still gated
        ''' by its own flag inside DateRange.
        ''' </summary>
        Private blanketPeriodField As DateRange
        
        Private importerSpecificationField As NaftaImporterSpecificationType
        
        Private importerSpecificationFieldSpecified As Boolean
        
        Private signatureContactField As Contact
        
        ''' <summary>
        ''' The producer specification and the Producers list are independent; this class does not
        ''' require producers to be listed for any specification value.
        ''' </summary>
        Private producerSpecificationField As NaftaProducerSpecificationType
        
        Private producerSpecificationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each producer is written as its own Producers element, with no wrapper element.
        ''' </summary>
        Private producersField() As NaftaProducer
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class DateRange
        
        ''' <summary>
        ''' Both ends are Date values serialized with the xs:date type, so only the calendar day is
        ''' written and any time of day is dropped.
        ''' </summary>
        Private beginsField As Date
        
        ''' <summary>
        ''' A Date cannot be Nothing and defaults to its minimum value, so this flag decides whether
        ''' Begins is sent at all.
        ''' </summary>
        Private beginsFieldSpecified As Boolean
        
        Private endsField As Date
        
        ''' <summary>
        ''' Ends is gated separately; nothing in this class checks that Ends falls on or after
        ''' Begins.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class GeneralAgencyAgreementDetail
        
        ''' <summary>
        ''' Holds only the format setting; with it left as Nothing the detail serializes as an empty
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
