' Builds the object tree that carries label and shipping-document settings in XML messages read
' and written by System.Xml.Serialization.XmlSerializer. LabelSpecification is the root. It holds
' format, image, stock, orientation and order choices, a list of disposition details with e-mail
' recipients or a printer, an origin contact, and a CustomerSpecifiedLabelDetail that branches out
' to doc-tab zones, custom text, graphic, box and barcode entries, reference entries, and
' regulatory and additional labels. The classes contain no logic: each property reads or writes
' one private field, so a caller builds the tree from the top down and the serializer walks it,
' writing each non-Nothing member as an element named after the property. Members that cannot be
' Nothing are paired with an XmlIgnore Boolean whose name ends in Specified, and the serializer
' writes the value only when that flag is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class LabelSpecification
    
    ''' <summary>
    ''' Backs the Dispositions property, whose XmlElement attribute flattens the array: each item
    ''' becomes its own Dispositions element directly under the label specification, with no wrapper
    ''' element. An array of three details gives three sibling elements. Nothing or a zero-length
    ''' array writes no element at all.
    ''' </summary>
    Private dispositionsField() As ShippingDocumentDispositionDetail
    
    ''' <summary>
    ''' Goes out only while labelFormatTypeFieldSpecified is True, so a newly created object sends
    ''' no label format, even though this field already holds its type's default value.
    ''' </summary>
    Private labelFormatTypeField As LabelFormatType
    
    ''' <summary>
    ''' On reading, the serializer sets this to True when the matching element is present, so after
    ''' deserialization False means the element was absent, not that the value equals the default.
    ''' </summary>
    Private labelFormatTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with imageTypeFieldSpecified in the same way; the value is written only when that
    ''' flag is True.
    ''' </summary>
    Private imageTypeField As ShippingDocumentImageType
    
    ''' <summary>
    ''' Controls whether ImageType is written; it is not serialized itself because its property
    ''' carries XmlIgnore.
    ''' </summary>
    Private imageTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with labelStockTypeFieldSpecified; a value stored here without setting the flag never
    ''' leaves the object.
    ''' </summary>
    Private labelStockTypeField As LabelStockType
    
    ''' <summary>
    ''' True means LabelStockType is written; False drops it from the output whatever value the
    ''' field holds.
    ''' </summary>
    Private labelStockTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with labelPrintingOrientationFieldSpecified under the same write-only-when-flagged
    ''' rule.
    ''' </summary>
    Private labelPrintingOrientationField As LabelPrintingOrientationType
    
    ''' <summary>
    ''' Gates LabelPrintingOrientation, and is set by the serializer on reading when that element
    ''' appears.
    ''' </summary>
    Private labelPrintingOrientationFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with labelOrderFieldSpecified; the default value here cannot be told apart from "not
    ''' chosen" without that flag.
    ''' </summary>
    Private labelOrderField As LabelOrderType
    
    ''' <summary>
    ''' Gates LabelOrder in both directions, as the other Specified flags in this class do.
    ''' </summary>
    Private labelOrderFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds a reference type, so no Specified flag is needed: Nothing omits the PrintedLabelOrigin
    ''' element and any object writes it.
    ''' </summary>
    Private printedLabelOriginField As ContactAndAddress
    
    ''' <summary>
    ''' Root of the customer-specific layout settings; Nothing omits that whole branch of the XML.
    ''' </summary>
    Private customerSpecifiedDetailField As CustomerSpecifiedLabelDetail
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Dispositions")>  _
    Public Property Dispositions() As ShippingDocumentDispositionDetail()
        Get
            ' Returns the stored array itself, not a copy, so changing its elements through the
            ' result changes what this object will serialize.
            Return Me.dispositionsField
        End Get
        Set
            ' Stores the caller's array reference as given; later changes the caller makes to that
            ' array show up when the object is serialized.
            Me.dispositionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LabelFormatType() As LabelFormatType
        Get
            ' Returns the stored value whether or not LabelFormatTypeSpecified is True, so reading
            ' it does not tell whether it will be sent.
            Return Me.labelFormatTypeField
        End Get
        Set
            ' Does not touch the Specified flag. Setting LabelFormatType alone leaves
            ' LabelFormatTypeSpecified False, and no element is written until the caller also sets
            ' the flag to True.
            Me.labelFormatTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property LabelFormatTypeSpecified() As Boolean
        Get
            ' The serializer finds this flag by name, the property name followed by Specified, so
            ' renaming either property breaks the pairing and the value is then always written.
            Return Me.labelFormatTypeFieldSpecified
        End Get
        Set
            ' Setting False after a value was assigned removes the element from the next
            ' serialization without clearing the stored value.
            Me.labelFormatTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ImageType() As ShippingDocumentImageType
        Get
            ' Reads the stored image type as is; check ImageTypeSpecified to know whether it came
            ' from the XML or was set on purpose.
            Return Me.imageTypeField
        End Get
        Set
            ' Assign ImageTypeSpecified = True as well, or the image type is left out of the
            ' message.
            Me.imageTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property ImageTypeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML; it only steers whether ImageType is
            ' emitted.
            Return Me.imageTypeFieldSpecified
        End Get
        Set
            Me.imageTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LabelStockType() As LabelStockType
        Get
            ' Returns the field even when it has never been set, so the default of LabelStockType
            ' comes back rather than an error.
            Return Me.labelStockTypeField
        End Get
        Set
            ' Like the other gated setters, this stores the value only; LabelStockTypeSpecified
            ' must be set separately.
            Me.labelStockTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property LabelStockTypeSpecified() As Boolean
        Get
            ' Looked up by name by the serializer to decide whether LabelStockType is written.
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
            ' Stores the orientation without marking it as specified; pair it with
            ' LabelPrintingOrientationSpecified = True.
            Me.labelPrintingOrientationField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property LabelPrintingOrientationSpecified() As Boolean
        Get
            ' Reports whether LabelPrintingOrientation was present on reading or will be written.
            Return Me.labelPrintingOrientationFieldSpecified
        End Get
        Set
            Me.labelPrintingOrientationFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LabelOrder() As LabelOrderType
        Get
            Return Me.labelOrderField
        End Get
        Set
            ' Stores the order choice only; LabelOrderSpecified must also be True for it to be
            ' sent.
            Me.labelOrderField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property LabelOrderSpecified() As Boolean
        Get
            ' Gates LabelOrder; False hides any stored value from the serializer.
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
            ' Stores the reference as given, so edits made later to the same ContactAndAddress
            ' object change the origin this specification serializes.
            Me.printedLabelOriginField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerSpecifiedDetail() As CustomerSpecifiedLabelDetail
        Get
            Return Me.customerSpecifiedDetailField
        End Get
        Set
            ' Replacing this reference swaps the whole custom-detail branch; setting Nothing
            ' removes it from the output.
            Me.customerSpecifiedDetailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class ShippingDocumentDispositionDetail
    
    ''' <summary>
    ''' Paired with dispositionTypeFieldSpecified; written only while that flag is True.
    ''' </summary>
    Private dispositionTypeField As ShippingDocumentDispositionType
    
    ''' <summary>
    ''' Set by the serializer to True when DispositionType is found on reading; otherwise it stays
    ''' False.
    ''' </summary>
    Private dispositionTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with groupingFieldSpecified; its default value is not sent unless the flag is raised.
    ''' </summary>
    Private groupingField As ShippingDocumentGroupingType
    
    ''' <summary>
    ''' Gates Grouping in both directions, like the other Specified flags.
    ''' </summary>
    Private groupingFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds an e-mail target. This class does not make EMailDetail and PrintDetail exclusive: both
    ''' are written if both are set, and neither if both are Nothing.
    ''' </summary>
    Private eMailDetailField As ShippingDocumentEMailDetail
    
    ''' <summary>
    ''' Printer target for the same disposition; Nothing omits the PrintDetail element.
    ''' </summary>
    Private printDetailField As ShippingDocumentPrintDetail
    
    '''<remarks/>
    Public Property DispositionType() As ShippingDocumentDispositionType
        Get
            Return Me.dispositionTypeField
        End Get
        Set
            ' Stores the disposition type only; set DispositionTypeSpecified = True as well for it
            ' to be written.
            Me.dispositionTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            ' Grouping is not serialized unless GroupingSpecified is also set.
            Me.groupingField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            ' Stores the reference given; the serializer writes whatever that object holds at
            ' serialization time.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class ShippingDocumentEMailDetail
    
    ''' <summary>
    ''' Backs a flattened array: each recipient is written as a separate EMailRecipients element
    ''' with no wrapper, and Nothing or an empty array writes none.
    ''' </summary>
    Private eMailRecipientsField() As ShippingDocumentEMailRecipient
    
    ''' <summary>
    ''' Paired with groupingFieldSpecified. Its type differs from the Grouping in
    ''' ShippingDocumentDispositionDetail, so the two values are not interchangeable.
    ''' </summary>
    Private groupingField As ShippingDocumentEMailGroupingType
    
    ''' <summary>
    ''' Gates Grouping for e-mail delivery; False leaves the element out.
    ''' </summary>
    Private groupingFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference type with no Specified flag; Nothing omits Localization.
    ''' </summary>
    Private localizationField As Localization
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("EMailRecipients")>  _
    Public Property EMailRecipients() As ShippingDocumentEMailRecipient()
        Get
            Return Me.eMailRecipientsField
        End Get
        Set
            ' Keeps the caller's array reference without copying it.
            Me.eMailRecipientsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Grouping() As ShippingDocumentEMailGroupingType
        Get
            Return Me.groupingField
        End Get
        Set
            ' Does not set GroupingSpecified; callers set both properties together.
            Me.groupingField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class ShippingDocumentEMailRecipient
    
    ''' <summary>
    ''' Paired with recipientTypeFieldSpecified; the type is written only when that flag is True.
    ''' </summary>
    Private recipientTypeField As EMailNotificationRecipientType
    
    ''' <summary>
    ''' True after reading when RecipientType was present, and must be True on writing for it to be
    ''' sent.
    ''' </summary>
    Private recipientTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as plain text with no format check here. Nothing omits the element, while an empty
    ''' string still writes an empty Address element.
    ''' </summary>
    Private addressField As String
    
    '''<remarks/>
    Public Property RecipientType() As EMailNotificationRecipientType
        Get
            Return Me.recipientTypeField
        End Get
        Set
            ' Assigning a recipient type does not mark it as specified.
            Me.recipientTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            ' Accepts any string, including Nothing, without validation.
            Me.addressField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class ShippingDocumentPrintDetail
    
    ''' <summary>
    ''' Free text identifying a printer; Nothing omits PrinterId, so the PrintDetail element may
    ''' then be empty.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class CustomerSpecifiedLabelDetail
    
    ''' <summary>
    ''' Reference type; Nothing omits the doc-tab branch.
    ''' </summary>
    Private docTabContentField As DocTabContent
    
    ''' <summary>
    ''' Paired with customContentPositionFieldSpecified and written only when that flag is True.
    ''' </summary>
    Private customContentPositionField As RelativeVerticalPositionType
    
    ''' <summary>
    ''' Gates CustomContentPosition; False hides any stored value.
    ''' </summary>
    Private customContentPositionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds the custom drawing entries; Nothing omits CustomContent.
    ''' </summary>
    Private customContentField As CustomLabelDetail
    
    ''' <summary>
    ''' Backs a flattened array: each entry becomes its own ConfigurableReferenceEntries element,
    ''' and Nothing or empty writes none.
    ''' </summary>
    Private configurableReferenceEntriesField() As ConfigurableLabelReferenceEntry
    
    ''' <summary>
    ''' Array with no Specified companion: every item in it is written as its own MaskedData
    ''' element, and only an array that is Nothing or empty sends nothing.
    ''' </summary>
    Private maskedDataField() As LabelMaskableDataType
    
    ''' <summary>
    ''' Paired with secondaryBarcodeFieldSpecified; the default is not sent unless that flag is
    ''' True.
    ''' </summary>
    Private secondaryBarcodeField As SecondaryBarcodeType
    
    ''' <summary>
    ''' Gates SecondaryBarcode in both directions.
    ''' </summary>
    Private secondaryBarcodeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A second Localization, separate from the one in ShippingDocumentEMailDetail; Nothing omits
    ''' it.
    ''' </summary>
    Private termsAndConditionsLocalizationField As Localization
    
    ''' <summary>
    ''' Each item becomes a sibling RegulatoryLabels element; no wrapper is written.
    ''' </summary>
    Private regulatoryLabelsField() As RegulatoryLabelContentDetail
    
    ''' <summary>
    ''' Each item becomes a sibling AdditionalLabels element; no wrapper is written.
    ''' </summary>
    Private additionalLabelsField() As AdditionalLabelsDetail
    
    ''' <summary>
    ''' Held as a String because the property maps it to an XML nonNegativeInteger. This class does
    ''' not check the text: "2" is written as 2, and Nothing omits the element.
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
            ' Stores the position without marking it; set CustomContentPositionSpecified = True as
            ' well.
            Me.customContentPositionField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            ' Keeps the array reference given, so the caller and this object share one array.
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
            ' Shares the caller's array; later changes to it change what is masked in the output.
            Me.maskedDataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SecondaryBarcode() As SecondaryBarcodeType
        Get
            Return Me.secondaryBarcodeField
        End Get
        Set
            ' SecondaryBarcodeSpecified must also be set, or this value is not written.
            Me.secondaryBarcodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            ' The setter takes any string, including non-numeric text, so range checks must happen
            ' before assignment.
            Me.airWaybillSuppressionCountField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class DocTabContent
    
    ''' <summary>
    ''' Paired with docTabContentTypeFieldSpecified; written only when that flag is True.
    ''' </summary>
    Private docTabContentTypeField As DocTabContentType
    
    ''' <summary>
    ''' Gates DocTabContentType; the serializer sets it on reading when the element appears.
    ''' </summary>
    Private docTabContentTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike the flattened arrays elsewhere, Zone001 uses XmlArrayItem, so it is written as one
    ''' Zone001 wrapper holding one DocTabZoneSpecifications child per item. Two zones give one
    ''' wrapper with two children. An empty array gives an empty wrapper, and Nothing omits the
    ''' wrapper.
    ''' </summary>
    Private zone001Field() As DocTabZoneSpecification
    
    ''' <summary>
    ''' Barcode form of the doc tab; Nothing omits Barcoded.
    ''' </summary>
    Private barcodedField As DocTabContentBarcoded
    
    '''<remarks/>
    Public Property DocTabContentType() As DocTabContentType
        Get
            Return Me.docTabContentTypeField
        End Get
        Set
            ' Stores the content type without marking it; pair with DocTabContentTypeSpecified =
            ' True.
            Me.docTabContentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            ' Keeps the caller's array. With IsNullable false on the item attribute, Nothing
            ' entries are not written as nil elements.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class DocTabZoneSpecification
    
    ''' <summary>
    ''' Text mapped to an XML positiveInteger. No check happens here, so "0" or non-digits are
    ''' stored as given.
    ''' </summary>
    Private zoneNumberField As String
    
    ''' <summary>
    ''' Optional header text; Nothing omits it.
    ''' </summary>
    Private headerField As String
    
    ''' <summary>
    ''' Optional data field name kept as text; this class does not look it up or resolve it.
    ''' </summary>
    Private dataFieldField As String
    
    ''' <summary>
    ''' Optional fixed text. This class writes both DataField and LiteralValue if both are set; it
    ''' does not choose between them.
    ''' </summary>
    Private literalValueField As String
    
    ''' <summary>
    ''' Paired with justificationFieldSpecified; written only when that flag is True.
    ''' </summary>
    Private justificationField As DocTabZoneJustificationType
    
    ''' <summary>
    ''' Gates Justification; False leaves the element out.
    ''' </summary>
    Private justificationFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
    Public Property ZoneNumber() As String
        Get
            Return Me.zoneNumberField
        End Get
        Set
            ' Takes any string; numeric ranges are not enforced by the setter.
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
            ' Stores the justification only; JustificationSpecified must be set too.
            Me.justificationField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class DocTabContentBarcoded
    
    ''' <summary>
    ''' Paired with symbologyFieldSpecified; written only when that flag is True.
    ''' </summary>
    Private symbologyField As BarcodeSymbologyType
    
    ''' <summary>
    ''' Gates Symbology in both directions.
    ''' </summary>
    Private symbologyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reuses DocTabZoneSpecification for the barcoded tab's single zone, so the same field rules
    ''' apply; Nothing omits it.
    ''' </summary>
    Private specificationField As DocTabZoneSpecification
    
    '''<remarks/>
    Public Property Symbology() As BarcodeSymbologyType
        Get
            Return Me.symbologyField
        End Get
        Set
            ' Does not raise SymbologySpecified; callers set both.
            Me.symbologyField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class CustomLabelDetail
    
    ''' <summary>
    ''' Paired with coordinateUnitsFieldSpecified; without it the unit is not sent. The coordinates
    ''' in the entry arrays are not converted here.
    ''' </summary>
    Private coordinateUnitsField As CustomLabelCoordinateUnits
    
    ''' <summary>
    ''' Gates CoordinateUnits; set on reading when the element is present.
    ''' </summary>
    Private coordinateUnitsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Flattened array: one TextEntries element per item, none for Nothing or empty.
    ''' </summary>
    Private textEntriesField() As CustomLabelTextEntry
    
    ''' <summary>
    ''' Flattened array: one GraphicEntries element per item.
    ''' </summary>
    Private graphicEntriesField() As CustomLabelGraphicEntry
    
    ''' <summary>
    ''' Flattened array: one BoxEntries element per item.
    ''' </summary>
    Private boxEntriesField() As CustomLabelBoxEntry
    
    ''' <summary>
    ''' Flattened array: one TextBoxEntries element per item.
    ''' </summary>
    Private textBoxEntriesField() As CustomLabelTextBoxEntry
    
    ''' <summary>
    ''' Flattened array: one BarcodeEntries element per item.
    ''' </summary>
    Private barcodeEntriesField() As CustomLabelBarcodeEntry
    
    '''<remarks/>
    Public Property CoordinateUnits() As CustomLabelCoordinateUnits
        Get
            Return Me.coordinateUnitsField
        End Get
        Set
            ' Stores the unit without marking it; set CoordinateUnitsSpecified = True as well.
            Me.coordinateUnitsField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class CustomLabelTextEntry
    
    ''' <summary>
    ''' Anchor point for the text; Nothing omits Position.
    ''' </summary>
    Private positionField As CustomLabelPosition
    
    ''' <summary>
    ''' Format text stored as given; this class does not apply it to DataFields.
    ''' </summary>
    Private formatField As String
    
    ''' <summary>
    ''' Flattened String array: each entry becomes its own DataFields element, in array order.
    ''' </summary>
    Private dataFieldsField() As String
    
    ''' <summary>
    ''' Kept as text and written alongside FontName if both are set; neither is checked here.
    ''' </summary>
    Private thermalFontIdField As String
    
    ''' <summary>
    ''' Font name as free text; Nothing omits it.
    ''' </summary>
    Private fontNameField As String
    
    ''' <summary>
    ''' Text mapped to an XML positiveInteger, so "12" is written as 12; the setter does not reject
    ''' "0" or letters.
    ''' </summary>
    Private fontSizeField As String
    
    ''' <summary>
    ''' Paired with rotationFieldSpecified; written only when that flag is True.
    ''' </summary>
    Private rotationField As RotationType
    
    ''' <summary>
    ''' Gates Rotation; False omits it even if a rotation was assigned.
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
            ' Keeps the caller's array reference.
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
            ' Assign RotationSpecified = True too, or the rotation is dropped.
            Me.rotationField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class CustomLabelPosition
    
    ''' <summary>
    ''' X is a String mapped to an XML nonNegativeInteger, so it needs no flag: Nothing omits it,
    ''' and any text is stored unchecked.
    ''' </summary>
    Private xField As String
    
    ''' <summary>
    ''' Y is an Integer, so unlike X it can hold negative numbers and needs yFieldSpecified. With Y
    ''' = 0 and the flag False no Y element is written; with the flag True, a Y element holding 0 is
    ''' written.
    ''' </summary>
    Private yField As Integer
    
    ''' <summary>
    ''' Gates Y; a fresh position has False here, so only X, if set, is sent.
    ''' </summary>
    Private yFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property X() As String
        Get
            Return Me.xField
        End Get
        Set
            ' Accepts any string; callers must pass digit text such as "40" for the XML to match
            ' its declared type.
            Me.xField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Y() As Integer
        Get
            Return Me.yField
        End Get
        Set
            ' Setting Y does not set YSpecified; callers set both.
            Me.yField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class CustomLabelGraphicEntry
    
    ''' <summary>
    ''' Anchor point for the graphic; Nothing omits Position.
    ''' </summary>
    Private positionField As CustomLabelPosition
    
    ''' <summary>
    ''' This class does not make PrinterGraphicId and FileGraphicFullName exclusive; both are
    ''' written if both are set.
    ''' </summary>
    Private printerGraphicIdField As String
    
    ''' <summary>
    ''' Stored and written as plain text; no file is opened or checked here.
    ''' </summary>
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class CustomLabelBoxEntry
    
    ''' <summary>
    ''' Corner given as a CustomLabelPosition; this class does not check that it lies above and left
    ''' of the other corner.
    ''' </summary>
    Private topLeftCornerField As CustomLabelPosition
    
    ''' <summary>
    ''' Opposite corner; Nothing omits it, and the two corners are independent references.
    ''' </summary>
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class CustomLabelTextBoxEntry
    
    ''' <summary>
    ''' Same corner pair as CustomLabelBoxEntry, plus the text settings that follow.
    ''' </summary>
    Private topLeftCornerField As CustomLabelPosition
    
    ''' <summary>
    ''' Second corner of the text box; not compared with the first here.
    ''' </summary>
    Private bottomRightCornerField As CustomLabelPosition
    
    ''' <summary>
    ''' A separate Position on top of the two corners. All three are written if set, and this class
    ''' does not reconcile them.
    ''' </summary>
    Private positionField As CustomLabelPosition
    
    ''' <summary>
    ''' Format text stored as given, as in CustomLabelTextEntry.
    ''' </summary>
    Private formatField As String
    
    ''' <summary>
    ''' Flattened String array: one DataFields element per entry.
    ''' </summary>
    Private dataFieldsField() As String
    
    ''' <summary>
    ''' Kept and written as text; not checked against FontName.
    ''' </summary>
    Private thermalFontIdField As String
    
    ''' <summary>
    ''' Free-text font name; Nothing omits it.
    ''' </summary>
    Private fontNameField As String
    
    ''' <summary>
    ''' Text mapped to an XML positiveInteger and not validated by the setter.
    ''' </summary>
    Private fontSizeField As String
    
    ''' <summary>
    ''' Paired with rotationFieldSpecified; written only when that flag is True.
    ''' </summary>
    Private rotationField As RotationType
    
    ''' <summary>
    ''' Gates Rotation for the text box.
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
            ' RotationSpecified must also be True for this to be written.
            Me.rotationField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class CustomLabelBarcodeEntry
    
    ''' <summary>
    ''' Anchor point for the barcode; Nothing omits Position.
    ''' </summary>
    Private positionField As CustomLabelPosition
    
    ''' <summary>
    ''' Format text stored as given; not applied to DataFields here.
    ''' </summary>
    Private formatField As String
    
    ''' <summary>
    ''' Flattened String array: one DataFields element per entry.
    ''' </summary>
    Private dataFieldsField() As String
    
    ''' <summary>
    ''' Integer paired with barHeightFieldSpecified; 0 is only sent when that flag is True.
    ''' </summary>
    Private barHeightField As Integer
    
    ''' <summary>
    ''' Gates BarHeight; False leaves it out.
    ''' </summary>
    Private barHeightFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer paired with thinBarWidthFieldSpecified; no range is enforced here.
    ''' </summary>
    Private thinBarWidthField As Integer
    
    ''' <summary>
    ''' Gates ThinBarWidth; False leaves it out.
    ''' </summary>
    Private thinBarWidthFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with barcodeSymbologyFieldSpecified; uses the same type as
    ''' DocTabContentBarcoded.Symbology.
    ''' </summary>
    Private barcodeSymbologyField As BarcodeSymbologyType
    
    ''' <summary>
    ''' Gates BarcodeSymbology in both directions.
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
            ' Stores the height without marking it; set BarHeightSpecified = True to send it.
            Me.barHeightField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            ' Set ThinBarWidthSpecified = True as well, or the width is not written.
            Me.thinBarWidthField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
    <XmlIgnoreAttribute()>  _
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class ConfigurableLabelReferenceEntry
    
    ''' <summary>
    ''' Same text-mapped positiveInteger rule as DocTabZoneSpecification.ZoneNumber: stored
    ''' unchecked, and Nothing omits it.
    ''' </summary>
    Private zoneNumberField As String
    
    ''' <summary>
    ''' Optional header text; Nothing omits it.
    ''' </summary>
    Private headerField As String
    
    ''' <summary>
    ''' Data field name stored as text. This class has no Justification, unlike the doc-tab zone
    ''' that otherwise matches it.
    ''' </summary>
    Private dataFieldField As String
    
    ''' <summary>
    ''' Fixed text written alongside DataField if both are set.
    ''' </summary>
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class RegulatoryLabelContentDetail
    
    ''' <summary>
    ''' Paired with typeFieldSpecified; written only when that flag is True.
    ''' </summary>
    Private typeField As RegulatoryLabelType
    
    ''' <summary>
    ''' Gates Type; set on reading when the element is present.
    ''' </summary>
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Flattened array: each option becomes its own GenerationOptions element, and Nothing or empty
    ''' writes none.
    ''' </summary>
    Private generationOptionsField() As CustomerSpecifiedLabelGenerationOptionType
    
    '''<remarks/>
    Public Property [Type]() As RegulatoryLabelType
        Get
            ' The property name is bracketed because Type is a reserved word in Visual Basic; the
            ' XML element is still named Type.
            Return Me.typeField
        End Get
        Set
            ' Does not set TypeSpecified; callers set both.
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
Public Class AdditionalLabelsDetail
    
    ''' <summary>
    ''' Paired with typeFieldSpecified; written only when that flag is True.
    ''' </summary>
    Private typeField As AdditionalLabelsType
    
    ''' <summary>
    ''' Gates Type for additional labels.
    ''' </summary>
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Text mapped to an XML nonNegativeInteger, so "3" is written as 3. This class does not check
    ''' it, and Nothing omits it.
    ''' </summary>
    Private countField As String
    
    '''<remarks/>
    Public Property [Type]() As AdditionalLabelsType
        Get
            Return Me.typeField
        End Get
        Set
            ' Bracketed Type setter; TypeSpecified must also be True for the value to be sent.
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            ' Accepts any string, so negative or non-numeric counts must be caught before
            ' assignment.
            Me.countField = value
        End Set
    End Property
End Class
End Namespace
