Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipService_v12
    
    ''' <summary>
    ''' XmlSerializer writes each public read/write property as a child element in declaration
    ''' order. Reordering the properties changes the element order the service receives. Elements
    ''' are qualified with the namespace URI in XmlType, not with the Visual Basic namespace, so
    ''' changing that URI changes every element name the service sees.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceSpecified() As Boolean
            Get
                Return Me.referenceFieldSpecified
            End Get
            Set
                Me.referenceFieldSpecified = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as one CustomerImageUsages element per array item, side by side, with no
        ''' wrapping parent element. An array that is Nothing or has no items produces no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A SignatureName of Nothing leaves the element out. An empty string still writes an empty
        ''' element.
        ''' </summary>
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds only a document format and image usages. It follows the same serialization rules:
    ''' declaration order sets element order, and an empty or Nothing image array writes nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
    
    ''' <summary>
    ''' Label settings for freight address labels. The two enum properties each depend on their
    ''' Specified flag. Copies, DocTabContent and CustomContent are reference types, written
    ''' whenever they are not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class FreightAddressLabelDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private copiesField As String
        
        Private startingPositionField As PageQuadrantType
        
        Private startingPositionFieldSpecified As Boolean
        
        Private docTabContentField As DocTabContent
        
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
        ''' The schema type nonNegativeInteger has no upper bound, so the count is carried as text
        ''' rather than as Integer. It should hold plain digits such as "2". This class stores any
        ''' string unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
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
        
        ''' <summary>
        ''' StartingPosition is sent only while this is True. If it is left False, the service never
        ''' sees the position, even if one was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StartingPositionSpecified() As Boolean
            Get
                Return Me.startingPositionFieldSpecified
            End Get
            Set
                Me.startingPositionFieldSpecified = Value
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
        
        ''' <summary>
        ''' Controls whether CustomContentPosition is sent. It does not affect CustomContent, which
        ''' is written whenever it is not Nothing, so content can go out with no position.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomContentPositionSpecified() As Boolean
            Get
                Return Me.customContentPositionFieldSpecified
            End Get
            Set
                Me.customContentPositionFieldSpecified = Value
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
    ''' Format plus optional free text. CustomText is omitted when it is Nothing and written empty
    ''' when it is "".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
    ''' Top-level dangerous goods data for a shipment. Regulation, Accessibility, CargoAircraftOnly
    ''' and PackingOption are value types, and each is sent only with its Specified flag True. Every
    ''' other member is omitted simply by leaving it Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class DangerousGoodsDetail
        
        Private regulationField As HazardousCommodityRegulationType
        
        Private regulationFieldSpecified As Boolean
        
        Private accessibilityField As DangerousGoodsAccessibilityType
        
        Private accessibilityFieldSpecified As Boolean
        
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        Private optionsField() As HazardousCommodityOptionType
        
        Private packingOptionField As DangerousGoodsPackingOptionType
        
        Private packingOptionFieldSpecified As Boolean
        
        Private referenceIdField As String
        
        Private containersField() As DangerousGoodsContainer
        
        Private packagingField As HazardousCommodityPackagingDetail
        
        Private signatoryField As DangerousGoodsSignatory
        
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegulationSpecified() As Boolean
            Get
                Return Me.regulationFieldSpecified
            End Get
            Set
                Me.regulationFieldSpecified = Value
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AccessibilitySpecified() As Boolean
            Get
                Return Me.accessibilityFieldSpecified
            End Get
            Set
                Me.accessibilityFieldSpecified = Value
            End Set
        End Property
        
        ''' <summary>
        ''' The Specified flag, not the value, decides whether this is sent. With CargoAircraftOnly
        ''' False and CargoAircraftOnlySpecified True, the request carries
        ''' &lt;CargoAircraftOnly&gt;false&lt;/CargoAircraftOnly&gt;. With the flag False, nothing
        ''' is sent, whatever the value.
        ''' </summary>
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Each option becomes its own Options element. An array with no items and an array that is
        ''' Nothing send the same thing, namely nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Options")>  _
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingOptionSpecified() As Boolean
            Get
                Return Me.packingOptionFieldSpecified
            End Get
            Set
                Me.packingOptionFieldSpecified = Value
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
        ''' One Containers element per DangerousGoodsContainer, in array order, with no wrapper
        ''' element. A Nothing entry in the array is not a container the service can read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Containers")>  _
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
        
        ''' <summary>
        ''' The nested Contact is serialized as a whole child element when it is set. Leaving it
        ''' Nothing omits the element entirely.
        ''' </summary>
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
    ''' One container group. PackingType and RadioactiveContainerClass need their Specified flags.
    ''' ContainerType and NumberOfContainers are strings, sent whenever they are not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class DangerousGoodsContainer
        
        Private packingTypeField As HazardousContainerPackingType
        
        Private packingTypeFieldSpecified As Boolean
        
        Private containerTypeField As String
        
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingTypeSpecified() As Boolean
            Get
                Return Me.packingTypeFieldSpecified
            End Get
            Set
                Me.packingTypeFieldSpecified = Value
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RadioactiveContainerClassSpecified() As Boolean
            Get
                Return Me.radioactiveContainerClassFieldSpecified
            End Get
            Set
                Me.radioactiveContainerClassFieldSpecified = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Text in nonNegativeInteger form, for example "4". A value such as "-1" or "four" is not
        ''' valid for that schema type, but this property accepts it as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property NumberOfContainers() As String
            Get
                Return Me.numberOfContainersField
            End Get
            Set
                Me.numberOfContainersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The commodities in this container, written as repeated HazardousCommodities elements in
        ''' array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HazardousCommodities")>  _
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
    ''' One commodity inside a container. All members are reference types, so each one is sent
    ''' exactly when it is not Nothing. Description, quantity, receptacles, options and radionuclide
    ''' or explosive details are all independent of one another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
        ''' Each receptacle carries its own HazardousCommodityQuantityDetail, separate from the
        ''' Quantity above. Changing one does not change the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InnerReceptacles")>  _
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
    ''' Identifies and classifies one commodity. PackingGroup, ReportableQuantity and Percentage are
    ''' value types gated by their Specified flags. The string and array members are omitted when
    ''' they are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityDescription
        
        Private idField As String
        
        Private sequenceNumberField As String
        
        Private packingGroupField As HazardousCommodityPackingGroupType
        
        Private packingGroupFieldSpecified As Boolean
        
        Private packingDetailsField As HazardousCommodityPackingDetail
        
        Private reportableQuantityField As Boolean
        
        Private reportableQuantityFieldSpecified As Boolean
        
        Private properShippingNameField As String
        
        Private technicalNameField As String
        
        Private percentageField As Decimal
        
        Private percentageFieldSpecified As Boolean
        
        Private hazardClassField As String
        
        Private subsidiaryClassesField() As String
        
        Private labelTextField As String
        
        Private processingOptionsField() As HazardousCommodityDescriptionProcessingOptionType
        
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
        ''' A sequence number kept as text in nonNegativeInteger form, for example "1". It is sent
        ''' when not Nothing and is not checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingGroupSpecified() As Boolean
            Get
                Return Me.packingGroupFieldSpecified
            End Get
            Set
                Me.packingGroupFieldSpecified = Value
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReportableQuantitySpecified() As Boolean
            Get
                Return Me.reportableQuantityFieldSpecified
            End Get
            Set
                Me.reportableQuantityFieldSpecified = Value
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
        
        ''' <summary>
        ''' Decimal written in invariant form, so 12.5 goes out as "12.5" whatever the machine's
        ''' culture is. It defaults to 0 and is sent only when PercentageSpecified is True.
        ''' </summary>
        Public Property Percentage() As Decimal
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentageSpecified() As Boolean
            Get
                Return Me.percentageFieldSpecified
            End Get
            Set
                Me.percentageFieldSpecified = Value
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
        ''' Each class string becomes a separate SubsidiaryClasses element, in array order. Use
        ''' Nothing or an empty array for none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SubsidiaryClasses")>  _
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
        ''' Written as repeated ProcessingOptions elements. Order follows the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ProcessingOptions")>  _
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
    ''' Packing data nested under a commodity description. CargoAircraftOnly here is sent only with
    ''' CargoAircraftOnlySpecified True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityPackingDetail
        
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        Private packingInstructionsField As String
        
        ''' <summary>
        ''' This flag is separate from DangerousGoodsDetail.CargoAircraftOnly. Setting one never
        ''' changes the other, and each needs its own Specified flag set to be sent.
        ''' </summary>
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = Value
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
    
    ''' <summary>
    ''' This amount, unit and kind set is shared by HazardousCommodityContent.Quantity and each
    ''' inner receptacle. Amount and QuantityType each need their Specified flag to be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityQuantityDetail
        
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        Private quantityTypeField As HazardousCommodityQuantityType
        
        Private quantityTypeFieldSpecified As Boolean
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Units is a reference type with no Specified flag. It is written whenever it is not
        ''' Nothing, even when Amount is left out because AmountSpecified is False. The two must be
        ''' kept consistent by the caller. Units is free text, not checked against any list here.
        ''' </summary>
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        Public Property QuantityType() As HazardousCommodityQuantityType
            Get
                Return Me.quantityTypeField
            End Get
            Set
                Me.quantityTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantityTypeSpecified() As Boolean
            Get
                Return Me.quantityTypeFieldSpecified
            End Get
            Set
                Me.quantityTypeFieldSpecified = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps only a quantity. A receptacle whose Quantity is Nothing serializes as an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityInnerReceptacleDetail
        
        Private quantityField As HazardousCommodityQuantityDetail
        
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' LabelTextOption is sent only with LabelTextOptionSpecified True. CustomerSuppliedLabelText
    ''' is sent whenever it is not Nothing, whether or not the option is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityOptionDetail
        
        Private labelTextOptionField As HazardousCommodityLabelTextOptionType
        
        Private labelTextOptionFieldSpecified As Boolean
        
        Private customerSuppliedLabelTextField As String
        
        Public Property LabelTextOption() As HazardousCommodityLabelTextOptionType
            Get
                Return Me.labelTextOptionField
            End Get
            Set
                Me.labelTextOptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelTextOptionSpecified() As Boolean
            Get
                Return Me.labelTextOptionFieldSpecified
            End Get
            Set
                Me.labelTextOptionFieldSpecified = Value
            End Set
        End Property
        
        Public Property CustomerSuppliedLabelText() As String
            Get
                Return Me.customerSuppliedLabelTextField
            End Get
            Set
                Me.customerSuppliedLabelTextField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Radionuclide and ChemicalForm are strings. ExceptedPackagingIsReportableQuantity and
    ''' PhysicalForm are value types that each need their Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class RadionuclideDetail
        
        Private radionuclideField As String
        
        Private activityField As RadionuclideActivity
        
        Private exceptedPackagingIsReportableQuantityField As Boolean
        
        Private exceptedPackagingIsReportableQuantityFieldSpecified As Boolean
        
        Private physicalFormField As PhysicalFormType
        
        Private physicalFormFieldSpecified As Boolean
        
        Private chemicalFormField As String
        
        Public Property Radionuclide() As String
            Get
                Return Me.radionuclideField
            End Get
            Set
                Me.radionuclideField = value
            End Set
        End Property
        
        Public Property Activity() As RadionuclideActivity
            Get
                Return Me.activityField
            End Get
            Set
                Me.activityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False is a real answer only when the matching Specified flag is True. Otherwise the
        ''' element is absent and the default False is never sent.
        ''' </summary>
        Public Property ExceptedPackagingIsReportableQuantity() As Boolean
            Get
                Return Me.exceptedPackagingIsReportableQuantityField
            End Get
            Set
                Me.exceptedPackagingIsReportableQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExceptedPackagingIsReportableQuantitySpecified() As Boolean
            Get
                Return Me.exceptedPackagingIsReportableQuantityFieldSpecified
            End Get
            Set
                Me.exceptedPackagingIsReportableQuantityFieldSpecified = Value
            End Set
        End Property
        
        Public Property PhysicalForm() As PhysicalFormType
            Get
                Return Me.physicalFormField
            End Get
            Set
                Me.physicalFormField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalFormSpecified() As Boolean
            Get
                Return Me.physicalFormFieldSpecified
            End Get
            Set
                Me.physicalFormFieldSpecified = Value
            End Set
        End Property
        
        Public Property ChemicalForm() As String
            Get
                Return Me.chemicalFormField
            End Get
            Set
                Me.chemicalFormField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A radioactivity amount with its unit. Both parts are value types with their own Specified
    ''' flags, so a value can be sent without a unit, or a unit without a value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class RadionuclideActivity
        
        Private valueField As Decimal
        
        Private valueFieldSpecified As Boolean
        
        Private unitOfMeasureField As RadioactivityUnitOfMeasure
        
        Private unitOfMeasureFieldSpecified As Boolean
        
        ''' <summary>
        ''' Amount-like Decimal that defaults to 0. It reaches the XML only when ValueSpecified is
        ''' True, so an unset value and a deliberate 0 are told apart by the flag, not by the
        ''' number.
        ''' </summary>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, lowercase value is the implicit Set parameter. Visual Basic
                ' is case-insensitive, so the parameter hides the Value property of the same name,
                ' and this line stores the incoming number instead of calling the property again.
                Me.valueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = Value
            End Set
        End Property
        
        Public Property UnitOfMeasure() As RadioactivityUnitOfMeasure
            Get
                Return Me.unitOfMeasureField
            End Get
            Set
                Me.unitOfMeasureField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitOfMeasureSpecified() As Boolean
            Get
                Return Me.unitOfMeasureFieldSpecified
            End Get
            Set
                Me.unitOfMeasureFieldSpecified = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Type and Amount are sent only with their Specified flags. Units follows the usual reference
    ''' rule and is sent when it is not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class NetExplosiveDetail
        
        Private typeField As NetExplosiveClassificationType
        
        Private typeFieldSpecified As Boolean
        
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        Public Property Type() As NetExplosiveClassificationType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = Value
            End Set
        End Property
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Units is sent whenever it is not Nothing, independently of AmountSpecified. An amount
        ''' with units needs both Units set and AmountSpecified True.
        ''' </summary>
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Both members are strings, and each is sent when it is not Nothing. Count uses
    ''' nonNegativeInteger text, for example "10".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class HazardousCommodityPackagingDetail
        
        Private countField As String
        
        Private unitsField As String
        
        ''' <summary>
        ''' Carried as text because nonNegativeInteger is unbounded. Digits only are expected, for
        ''' example "3", but any string is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three optional strings. Each is omitted when it is Nothing and written as an empty element
    ''' when it is "".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class DangerousGoodsSignatory
        
        Private contactNameField As String
        
        Private titleField As String
        
        Private placeField As String
        
        Public Property ContactName() As String
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property Place() As String
            Get
                Return Me.placeField
            End Get
            Set
                Me.placeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TransportIndex, SurfaceReading and CriticalitySafetyIndex are Decimals that default to 0.
    ''' Each is sent only with its own Specified flag True, so setting one flag does not send the
    ''' others. Dimensions is sent whenever it is not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class RadioactivityDetail
        
        Private transportIndexField As Decimal
        
        Private transportIndexFieldSpecified As Boolean
        
        Private surfaceReadingField As Decimal
        
        Private surfaceReadingFieldSpecified As Boolean
        
        Private criticalitySafetyIndexField As Decimal
        
        Private criticalitySafetyIndexFieldSpecified As Boolean
        
        Private dimensionsField As Dimensions
        
        ''' <summary>
        ''' For example, TransportIndex 0.5 with TransportIndexSpecified True goes out as "0.5".
        ''' With the flag False, the element is absent whatever number is stored.
        ''' </summary>
        Public Property TransportIndex() As Decimal
            Get
                Return Me.transportIndexField
            End Get
            Set
                Me.transportIndexField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransportIndexSpecified() As Boolean
            Get
                Return Me.transportIndexFieldSpecified
            End Get
            Set
                Me.transportIndexFieldSpecified = Value
            End Set
        End Property
        
        Public Property SurfaceReading() As Decimal
            Get
                Return Me.surfaceReadingField
            End Get
            Set
                Me.surfaceReadingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SurfaceReadingSpecified() As Boolean
            Get
                Return Me.surfaceReadingFieldSpecified
            End Get
            Set
                Me.surfaceReadingFieldSpecified = Value
            End Set
        End Property
        
        Public Property CriticalitySafetyIndex() As Decimal
            Get
                Return Me.criticalitySafetyIndexField
            End Get
            Set
                Me.criticalitySafetyIndexField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CriticalitySafetyIndexSpecified() As Boolean
            Get
                Return Me.criticalitySafetyIndexFieldSpecified
            End Get
            Set
                Me.criticalitySafetyIndexFieldSpecified = Value
            End Set
        End Property
        
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
    End Class
    
End Namespace
