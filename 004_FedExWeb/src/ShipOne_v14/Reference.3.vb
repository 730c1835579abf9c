Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipOne_v14

    ''' <summary>
    ''' ShippingDocumentFormat holds the print settings that each document detail class below
    ''' carries in its Format or DocumentFormat property. A detail keeps a reference, not a copy.
    ''' One instance assigned to several details is therefore shared, and changing it changes all of
    ''' them. The XmlType namespace places this type's elements in the service's namespace. Element
    ''' names come from property names, so renaming a property changes the XML sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class ShippingDocumentFormat

        Private dispositionsField() As ShippingDocumentDispositionDetail

        Private topOfPageOffsetField As LinearMeasure

        Private imageTypeField As ShippingDocumentImageType

        ''' <summary>
        ''' XmlSerializer writes ImageType only while this flag is True. Assigning ImageType alone
        ''' leaves the flag False, so the element is silently dropped from the request. There is no
        ''' error and no default is sent in its place. Set both together. The same pairing applies
        ''' to every value-typed property in this file that has a matching Specified flag.
        ''' </summary>
        Private imageTypeFieldSpecified As Boolean

        Private stockTypeField As ShippingDocumentStockType

        Private stockTypeFieldSpecified As Boolean

        ''' <summary>
        ''' This field is paired with ProvideInstructionsSpecified, so there are three outcomes on
        ''' the wire: True, False, or no element at all. With the flag left False, a value of False
        ''' is never sent. To send an explicit False, set ProvideInstructionsSpecified to True.
        ''' </summary>
        Private provideInstructionsField As Boolean

        Private provideInstructionsFieldSpecified As Boolean

        Private optionsRequestedField() As DocumentFormatOptionType

        Private localizationField As Localization

        Private customDocumentIdentifierField As String

        ''' <summary>
        ''' XmlElement on an array writes each entry as its own Dispositions element, with no
        ''' enclosing list element. A Nothing or empty array writes nothing. The getter returns the
        ''' stored array itself, so changes a caller makes to its entries show up in this object.
        ''' XmlSerializer writes elements in the order the properties are declared here, so
        ''' reordering properties changes the order of elements sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Dispositions")> _
        Public Property Dispositions() As ShippingDocumentDispositionDetail()
            Get
                Return Me.dispositionsField
            End Get
            Set
                Me.dispositionsField = value
            End Set
        End Property

        Public Property TopOfPageOffset() As LinearMeasure
            Get
                Return Me.topOfPageOffsetField
            End Get
            Set
                Me.topOfPageOffsetField = value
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

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; it only decides whether ImageType is written.
        ''' When XmlSerializer reads a reply, it sets the flag to True if the ImageType element was
        ''' present. A False flag therefore means the element was absent, not that it held a default
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set
                Me.imageTypeFieldSpecified = value
            End Set
        End Property

        Public Property StockType() As ShippingDocumentStockType
            Get
                Return Me.stockTypeField
            End Get
            Set
                Me.stockTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property StockTypeSpecified() As Boolean
            Get
                Return Me.stockTypeFieldSpecified
            End Get
            Set
                Me.stockTypeFieldSpecified = value
            End Set
        End Property

        Public Property ProvideInstructions() As Boolean
            Get
                Return Me.provideInstructionsField
            End Get
            Set
                Me.provideInstructionsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ProvideInstructionsSpecified() As Boolean
            Get
                Return Me.provideInstructionsFieldSpecified
            End Get
            Set
                Me.provideInstructionsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the flattened arrays in this file, this one is written as an OptionsRequested
        ''' wrapper with one Options child per entry. With IsNullable False, a Nothing entry is
        ''' skipped rather than written as a nil element. If the whole array is Nothing, the wrapper
        ''' is left out entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)> _
        Public Property OptionsRequested() As DocumentFormatOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set
                Me.optionsRequestedField = value
            End Set
        End Property

        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set
                Me.localizationField = value
            End Set
        End Property

        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set
                Me.customDocumentIdentifierField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' LinearMeasure is a length given as a Decimal value plus a unit. Each half has its own
    ''' Specified flag and is written independently. A top-of-page offset of 0.5 in a chosen unit
    ''' needs Value = 0.5, ValueSpecified = True, Units set, and UnitsSpecified = True. If
    ''' UnitsSpecified is left False, the number is sent with no unit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class LinearMeasure

        Private valueField As Decimal

        ''' <summary>
        ''' Because of this flag, a Value of 0 is only sent when ValueSpecified is True. Otherwise
        ''' it is indistinguishable from no value at all.
        ''' </summary>
        Private valueFieldSpecified As Boolean

        Private unitsField As LinearUnits

        Private unitsFieldSpecified As Boolean

        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
            End Set
        End Property

        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set
                Me.unitsFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' CustomerImageUsage places one customer image on a document. Type and Id are each gated by
    ''' their own Specified flag, so either can be sent without the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class CustomerImageUsage

        Private typeField As CustomerImageUsageType

        Private typeFieldSpecified As Boolean

        Private idField As ImageId

        Private idFieldSpecified As Boolean

        ''' <summary>
        ''' Type is a Visual Basic keyword, so the brackets are needed to use it as a member name.
        ''' The XML element is still named Type.
        ''' </summary>
        Public Property [Type]() As CustomerImageUsageType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property

        Public Property Id() As ImageId
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IdSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' CommercialInvoiceDetail holds the print settings and customer image placements for a
    ''' commercial invoice. A Nothing Format omits that element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class CommercialInvoiceDetail

        Private formatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' This array is flattened: each usage is written as a separate CustomerImageUsages
        ''' element. The same shape is used in every detail class below that has this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' CustomDocumentDetail describes a custom document, with optional label orientation and
    ''' rotation. Those two are enum values, and each is sent only when its own Specified flag is
    ''' True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class CustomDocumentDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' This field is paired with LabelPrintingOrientationSpecified and is omitted unless that
        ''' flag is True.
        ''' </summary>
        Private labelPrintingOrientationField As LabelPrintingOrientationType

        Private labelPrintingOrientationFieldSpecified As Boolean

        ''' <summary>
        ''' This field is paired with LabelRotationSpecified and is omitted unless that flag is
        ''' True.
        ''' </summary>
        Private labelRotationField As LabelRotationType

        Private labelRotationFieldSpecified As Boolean

        ''' <summary>
        ''' The string members below are written only when they are not Nothing. An empty string is
        ''' written as an empty element rather than being omitted.
        ''' </summary>
        Private specificationIdField As String

        Private customDocumentIdentifierField As String

        Private docTabContentField As DocTabContent

        Private customContentField As CustomLabelDetail

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set
                Me.labelPrintingOrientationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property

        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set
                Me.labelRotationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set
                Me.labelRotationFieldSpecified = value
            End Set
        End Property

        Public Property SpecificationId() As String
            Get
                Return Me.specificationIdField
            End Get
            Set
                Me.specificationIdField = value
            End Set
        End Property

        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set
                Me.customDocumentIdentifierField = value
            End Set
        End Property

        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set
                Me.docTabContentField = value
            End Set
        End Property

        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set
                Me.customContentField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class ExportDeclarationDetail

        Private documentFormatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        ''' <summary>
        ''' This class names its print settings DocumentFormat, whereas every other detail class
        ''' here uses Format. Code that copies print settings across detail types has to use this
        ''' name. The element sent is also named DocumentFormat.
        ''' </summary>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set
                Me.documentFormatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' GeneralAgencyAgreementDetail carries only print settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class GeneralAgencyAgreementDetail

        Private formatField As ShippingDocumentFormat

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' NaftaCertificateOfOriginDetail is the print request for a certificate of origin.
    ''' ImporterSpecification and ProducerSpecification are enum values gated by their Specified
    ''' flags. BlanketPeriod, SignatureContact and Producers are sent only when they are not
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class NaftaCertificateOfOriginDetail

        Private formatField As ShippingDocumentFormat

        Private blanketPeriodField As DateRange

        ''' <summary>
        ''' This field is paired with ImporterSpecificationSpecified and is dropped unless that flag
        ''' is True.
        ''' </summary>
        Private importerSpecificationField As NaftaImporterSpecificationType

        Private importerSpecificationFieldSpecified As Boolean

        Private signatureContactField As Contact

        ''' <summary>
        ''' This field is paired with ProducerSpecificationSpecified and is dropped unless that flag
        ''' is True.
        ''' </summary>
        Private producerSpecificationField As NaftaProducerSpecificationType

        Private producerSpecificationFieldSpecified As Boolean

        Private producersField() As NaftaProducer

        Private customerImageUsagesField() As CustomerImageUsage

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        Public Property BlanketPeriod() As DateRange
            Get
                Return Me.blanketPeriodField
            End Get
            Set
                Me.blanketPeriodField = value
            End Set
        End Property

        Public Property ImporterSpecification() As NaftaImporterSpecificationType
            Get
                Return Me.importerSpecificationField
            End Get
            Set
                Me.importerSpecificationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ImporterSpecificationSpecified() As Boolean
            Get
                Return Me.importerSpecificationFieldSpecified
            End Get
            Set
                Me.importerSpecificationFieldSpecified = value
            End Set
        End Property

        Public Property SignatureContact() As Contact
            Get
                Return Me.signatureContactField
            End Get
            Set
                Me.signatureContactField = value
            End Set
        End Property

        Public Property ProducerSpecification() As NaftaProducerSpecificationType
            Get
                Return Me.producerSpecificationField
            End Get
            Set
                Me.producerSpecificationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ProducerSpecificationSpecified() As Boolean
            Get
                Return Me.producerSpecificationFieldSpecified
            End Get
            Set
                Me.producerSpecificationFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This array is flattened into repeated Producers elements, one per producer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Producers")> _
        Public Property Producers() As NaftaProducer()
            Get
                Return Me.producersField
            End Get
            Set
                Me.producersField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' NaftaProducer pairs a text Id with the producing party. Both are reference types and are
    ''' omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class NaftaProducer

        Private idField As String

        Private producerField As Party

        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        Public Property Producer() As Party
            Get
                Return Me.producerField
            End Get
            Set
                Me.producerField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Op900Detail holds print settings, an optional reference and a signature name. Reference is
    ''' sent only when ReferenceSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class Op900Detail

        Private formatField As ShippingDocumentFormat

        Private referenceField As CustomerReferenceType

        Private referenceFieldSpecified As Boolean

        Private customerImageUsagesField() As CustomerImageUsage

        Private signatureNameField As String

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        Public Property Reference() As CustomerReferenceType
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ReferenceSpecified() As Boolean
            Get
                Return Me.referenceFieldSpecified
            End Get
            Set
                Me.referenceFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property

        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class DangerousGoodsShippersDeclarationDetail

        Private formatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")> _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' FreightAddressLabelDetail holds the print settings for freight address labels.
    ''' StartingPosition and CustomContentPosition are enum values, each sent only when its own
    ''' Specified flag is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class FreightAddressLabelDetail

        Private formatField As ShippingDocumentFormat

        Private copiesField As String

        ''' <summary>
        ''' This field is paired with StartingPositionSpecified and is dropped unless that flag is
        ''' True.
        ''' </summary>
        Private startingPositionField As PageQuadrantType

        Private startingPositionFieldSpecified As Boolean

        Private docTabContentField As DocTabContent

        ''' <summary>
        ''' This field is paired with CustomContentPositionSpecified and is dropped unless that flag
        ''' is True.
        ''' </summary>
        Private customContentPositionField As RelativeVerticalPositionType

        Private customContentPositionFieldSpecified As Boolean

        Private customContentField As CustomLabelDetail

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' The count is held as text and written as the xsd nonNegativeInteger type. For example,
        ''' "3" requests three copies. The String type itself does not restrict the value to digits,
        ''' so the caller must supply a whole number of zero or more. If the value is Nothing, the
        ''' element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property Copies() As String
            Get
                Return Me.copiesField
            End Get
            Set
                Me.copiesField = value
            End Set
        End Property

        Public Property StartingPosition() As PageQuadrantType
            Get
                Return Me.startingPositionField
            End Get
            Set
                Me.startingPositionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property StartingPositionSpecified() As Boolean
            Get
                Return Me.startingPositionFieldSpecified
            End Get
            Set
                Me.startingPositionFieldSpecified = value
            End Set
        End Property

        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set
                Me.docTabContentField = value
            End Set
        End Property

        Public Property CustomContentPosition() As RelativeVerticalPositionType
            Get
                Return Me.customContentPositionField
            End Get
            Set
                Me.customContentPositionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CustomContentPositionSpecified() As Boolean
            Get
                Return Me.customContentPositionFieldSpecified
            End Get
            Set
                Me.customContentPositionFieldSpecified = value
            End Set
        End Property

        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set
                Me.customContentField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' ReturnInstructionsDetail holds print settings plus free text. A Nothing CustomText omits
    ''' that element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class ReturnInstructionsDetail

        Private formatField As ShippingDocumentFormat

        Private customTextField As String

        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        Public Property CustomText() As String
            Get
                Return Me.customTextField
            End Get
            Set
                Me.customTextField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DangerousGoodsDetail describes the dangerous goods in a shipment. Enum and Boolean members
    ''' are sent only when their Specified flags are True. Class, String and array members are sent
    ''' whenever they are not Nothing. Nothing here checks that the members agree with one another;
    ''' the property setters store values as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class DangerousGoodsDetail

        ''' <summary>
        ''' This field is paired with RegulationSpecified. If the flag is left False, no regulation
        ''' element is written, whatever value this field holds.
        ''' </summary>
        Private regulationField As HazardousCommodityRegulationType

        Private regulationFieldSpecified As Boolean

        Private accessibilityField As DangerousGoodsAccessibilityType

        Private accessibilityFieldSpecified As Boolean

        Private cargoAircraftOnlyField As Boolean

        Private cargoAircraftOnlyFieldSpecified As Boolean

        ''' <summary>
        ''' This is a flattened array: each option is written as its own Options element.
        ''' </summary>
        Private optionsField() As HazardousCommodityOptionType

        Private packingOptionField As DangerousGoodsPackingOptionType

        Private packingOptionFieldSpecified As Boolean

        Private referenceIdField As String

        Private containersField() As DangerousGoodsContainer

        Private packagingField As HazardousCommodityPackagingDetail

        Private signatoryField As DangerousGoodsSignatory

        ''' <summary>
        ''' The text members below are written only when they are not Nothing, and their content is
        ''' not checked here.
        ''' </summary>
        Private emergencyContactNumberField As String

        Private offerorField As String

        Private infectiousSubstanceResponsibleContactField As Contact

        Private additionalHandlingField As String

        Private radioactivityDetailField As RadioactivityDetail

        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set
                Me.regulationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RegulationSpecified() As Boolean
            Get
                Return Me.regulationFieldSpecified
            End Get
            Set
                Me.regulationFieldSpecified = value
            End Set
        End Property

        Public Property Accessibility() As DangerousGoodsAccessibilityType
            Get
                Return Me.accessibilityField
            End Get
            Set
                Me.accessibilityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AccessibilitySpecified() As Boolean
            Get
                Return Me.accessibilityFieldSpecified
            End Get
            Set
                Me.accessibilityFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This field is paired with CargoAircraftOnlySpecified. False is only sent if that flag is
        ''' True; otherwise the element is left out.
        ''' </summary>
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' These items are written flattened, as repeated Options siblings directly under this
        ''' element. ShippingDocumentFormat.OptionsRequested instead nests its Options items inside
        ''' a wrapper. The two shapes are not interchangeable even though the item element name is
        ''' the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Options")> _
        Public Property Options() As HazardousCommodityOptionType()
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property

        Public Property PackingOption() As DangerousGoodsPackingOptionType
            Get
                Return Me.packingOptionField
            End Get
            Set
                Me.packingOptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PackingOptionSpecified() As Boolean
            Get
                Return Me.packingOptionFieldSpecified
            End Get
            Set
                Me.packingOptionFieldSpecified = value
            End Set
        End Property

        Public Property ReferenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = value
            End Set
        End Property

        ''' <summary>
        ''' The array is flattened into repeated Containers elements. A Nothing or empty array sends
        ''' no container at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Containers")> _
        Public Property Containers() As DangerousGoodsContainer()
            Get
                Return Me.containersField
            End Get
            Set
                Me.containersField = value
            End Set
        End Property

        Public Property Packaging() As HazardousCommodityPackagingDetail
            Get
                Return Me.packagingField
            End Get
            Set
                Me.packagingField = value
            End Set
        End Property

        Public Property Signatory() As DangerousGoodsSignatory
            Get
                Return Me.signatoryField
            End Get
            Set
                Me.signatoryField = value
            End Set
        End Property

        Public Property EmergencyContactNumber() As String
            Get
                Return Me.emergencyContactNumberField
            End Get
            Set
                Me.emergencyContactNumberField = value
            End Set
        End Property

        Public Property Offeror() As String
            Get
                Return Me.offerorField
            End Get
            Set
                Me.offerorField = value
            End Set
        End Property

        Public Property InfectiousSubstanceResponsibleContact() As Contact
            Get
                Return Me.infectiousSubstanceResponsibleContactField
            End Get
            Set
                Me.infectiousSubstanceResponsibleContactField = value
            End Set
        End Property

        Public Property AdditionalHandling() As String
            Get
                Return Me.additionalHandlingField
            End Get
            Set
                Me.additionalHandlingField = value
            End Set
        End Property

        Public Property RadioactivityDetail() As RadioactivityDetail
            Get
                Return Me.radioactivityDetailField
            End Get
            Set
                Me.radioactivityDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DangerousGoodsContainer describes one group of identical containers. NumberOfContainers
    ''' gives the count, and HazardousCommodities lists what each container holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class DangerousGoodsContainer

        ''' <summary>
        ''' This field is paired with PackingTypeSpecified and is dropped unless that flag is True.
        ''' </summary>
        Private packingTypeField As HazardousContainerPackingType

        Private packingTypeFieldSpecified As Boolean

        Private containerTypeField As String

        ''' <summary>
        ''' This field is paired with RadioactiveContainerClassSpecified and is dropped unless that
        ''' flag is True.
        ''' </summary>
        Private radioactiveContainerClassField As RadioactiveContainerClassType

        Private radioactiveContainerClassFieldSpecified As Boolean

        Private numberOfContainersField As String

        Private hazardousCommoditiesField() As HazardousCommodityContent

        Public Property PackingType() As HazardousContainerPackingType
            Get
                Return Me.packingTypeField
            End Get
            Set
                Me.packingTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PackingTypeSpecified() As Boolean
            Get
                Return Me.packingTypeFieldSpecified
            End Get
            Set
                Me.packingTypeFieldSpecified = value
            End Set
        End Property

        Public Property ContainerType() As String
            Get
                Return Me.containerTypeField
            End Get
            Set
                Me.containerTypeField = value
            End Set
        End Property

        Public Property RadioactiveContainerClass() As RadioactiveContainerClassType
            Get
                Return Me.radioactiveContainerClassField
            End Get
            Set
                Me.radioactiveContainerClassField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RadioactiveContainerClassSpecified() As Boolean
            Get
                Return Me.radioactiveContainerClassFieldSpecified
            End Get
            Set
                Me.radioactiveContainerClassFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This is a whole-number count held as text, using the same rule as
        ''' FreightAddressLabelDetail.Copies. For example, "4" means four containers. A Nothing
        ''' value omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property NumberOfContainers() As String
            Get
                Return Me.numberOfContainersField
            End Get
            Set
                Me.numberOfContainersField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry becomes a repeated HazardousCommodities element under this container.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HazardousCommodities")> _
        Public Property HazardousCommodities() As HazardousCommodityContent()
            Get
                Return Me.hazardousCommoditiesField
            End Get
            Set
                Me.hazardousCommoditiesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' HazardousCommodityContent describes one commodity inside a container. All of its members are
    ''' object references, so each is written only when it is not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class HazardousCommodityContent

        Private descriptionField As HazardousCommodityDescription

        Private quantityField As HazardousCommodityQuantityDetail

        Private innerReceptaclesField() As HazardousCommodityInnerReceptacleDetail

        Private optionsField As HazardousCommodityOptionDetail

        Private radionuclideDetailField As RadionuclideDetail

        Private netExplosiveDetailField As NetExplosiveDetail

        Public Property Description() As HazardousCommodityDescription
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        ''' <summary>
        ''' The array is flattened into repeated InnerReceptacles elements. A Nothing array sends
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InnerReceptacles")> _
        Public Property InnerReceptacles() As HazardousCommodityInnerReceptacleDetail()
            Get
                Return Me.innerReceptaclesField
            End Get
            Set
                Me.innerReceptaclesField = value
            End Set
        End Property

        Public Property Options() As HazardousCommodityOptionDetail
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property

        Public Property RadionuclideDetail() As RadionuclideDetail
            Get
                Return Me.radionuclideDetailField
            End Get
            Set
                Me.radionuclideDetailField = value
            End Set
        End Property

        Public Property NetExplosiveDetail() As NetExplosiveDetail
            Get
                Return Me.netExplosiveDetailField
            End Get
            Set
                Me.netExplosiveDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' HazardousCommodityDescription identifies one dangerous commodity. It mixes text fields,
    ''' count-as-text fields, and Specified-gated value fields. Each kind follows its own omission
    ''' rule, as noted on the members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class HazardousCommodityDescription

        Private idField As String

        Private sequenceNumberField As String

        ''' <summary>
        ''' This field is paired with PackingGroupSpecified and is dropped unless that flag is True.
        ''' </summary>
        Private packingGroupField As HazardousCommodityPackingGroupType

        Private packingGroupFieldSpecified As Boolean

        Private packingDetailsField As HazardousCommodityPackingDetail

        ''' <summary>
        ''' This field is paired with ReportableQuantitySpecified. An explicit False is only sent
        ''' when that flag is True.
        ''' </summary>
        Private reportableQuantityField As Boolean

        Private reportableQuantityFieldSpecified As Boolean

        Private properShippingNameField As String

        Private technicalNameField As String

        ''' <summary>
        ''' This value is sent only when PercentageSpecified is True. Because of that, a Percentage
        ''' of 0 can be sent deliberately rather than being lost as a default.
        ''' </summary>
        Private percentageField As Decimal

        Private percentageFieldSpecified As Boolean

        Private hazardClassField As String

        Private subsidiaryClassesField() As String

        Private labelTextField As String

        Private processingOptionsField() As HazardousCommodityDescriptionProcessingOptionType

        ''' <summary>
        ''' A Nothing Authorization omits the element; an empty string writes an empty one.
        ''' </summary>
        Private authorizationField As String

        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' This is a whole number held as text, written as xsd nonNegativeInteger. For example, "1"
        ''' is valid and "-1" is not, but the String type itself does not stop either from being
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property

        Public Property PackingGroup() As HazardousCommodityPackingGroupType
            Get
                Return Me.packingGroupField
            End Get
            Set
                Me.packingGroupField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PackingGroupSpecified() As Boolean
            Get
                Return Me.packingGroupFieldSpecified
            End Get
            Set
                Me.packingGroupFieldSpecified = value
            End Set
        End Property

        Public Property PackingDetails() As HazardousCommodityPackingDetail
            Get
                Return Me.packingDetailsField
            End Get
            Set
                Me.packingDetailsField = value
            End Set
        End Property

        Public Property ReportableQuantity() As Boolean
            Get
                Return Me.reportableQuantityField
            End Get
            Set
                Me.reportableQuantityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ReportableQuantitySpecified() As Boolean
            Get
                Return Me.reportableQuantityFieldSpecified
            End Get
            Set
                Me.reportableQuantityFieldSpecified = value
            End Set
        End Property

        Public Property ProperShippingName() As String
            Get
                Return Me.properShippingNameField
            End Get
            Set
                Me.properShippingNameField = value
            End Set
        End Property

        Public Property TechnicalName() As String
            Get
                Return Me.technicalNameField
            End Get
            Set
                Me.technicalNameField = value
            End Set
        End Property

        Public Property Percentage() As Decimal
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property PercentageSpecified() As Boolean
            Get
                Return Me.percentageFieldSpecified
            End Get
            Set
                Me.percentageFieldSpecified = value
            End Set
        End Property

        Public Property HazardClass() As String
            Get
                Return Me.hazardClassField
            End Get
            Set
                Me.hazardClassField = value
            End Set
        End Property

        ''' <summary>
        ''' Each string in this array becomes its own SubsidiaryClasses element, with no wrapper. A
        ''' Nothing array sends none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SubsidiaryClasses")> _
        Public Property SubsidiaryClasses() As String()
            Get
                Return Me.subsidiaryClassesField
            End Get
            Set
                Me.subsidiaryClassesField = value
            End Set
        End Property

        Public Property LabelText() As String
            Get
                Return Me.labelTextField
            End Get
            Set
                Me.labelTextField = value
            End Set
        End Property

        ''' <summary>
        ''' The array is flattened: each entry is written as a separate ProcessingOptions element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ProcessingOptions")> _
        Public Property ProcessingOptions() As HazardousCommodityDescriptionProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set
                Me.processingOptionsField = value
            End Set
        End Property

        Public Property Authorization() As String
            Get
                Return Me.authorizationField
            End Get
            Set
                Me.authorizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' HazardousCommodityPackingDetail holds the packing facts for one commodity. It has its own
    ''' cargo-aircraft flag and packing instructions text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> _
    Public Class HazardousCommodityPackingDetail

        Private cargoAircraftOnlyField As Boolean

        Private cargoAircraftOnlyFieldSpecified As Boolean

        Private packingInstructionsField As String

        ''' <summary>
        ''' This flag is independent of DangerousGoodsDetail.CargoAircraftOnly. Setting one does not
        ''' set the other, and each is sent only when its own Specified flag is True.
        ''' </summary>
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = value
            End Set
        End Property

        Public Property PackingInstructions() As String
            Get
                Return Me.packingInstructionsField
            End Get
            Set
                Me.packingInstructionsField = value
            End Set
        End Property
    End Class

End Namespace
