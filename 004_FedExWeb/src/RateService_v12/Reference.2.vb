Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace RateService_v12
    
    ''' <summary>
    ''' Every class in this file follows the same serializer rules. Value-type members are paired
    ''' with a Specified flag and are written only when that flag is True. Reference members left
    ''' Nothing are omitted. Elements are written in member declaration order, so reordering
    ''' properties reorders the XML. This class groups one container's packing data with the
    ''' commodities packed in it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class DangerousGoodsContainer
        
        Private packingTypeField As HazardousContainerPackingType
        
        ''' <summary>
        ''' This flag never appears in the XML because its property carries XmlIgnore. The
        ''' serializer writes PackingType only while the flag is True, so assigning PackingType
        ''' without also setting PackingTypeSpecified = True sends nothing. When a response is read,
        ''' the serializer sets the flag True if the element was present.
        ''' </summary>
        Private packingTypeFieldSpecified As Boolean
        
        Private containerTypeField As String
        
        Private radioactiveContainerClassField As RadioactiveContainerClassType
        
        Private radioactiveContainerClassFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a String so the integer has no size limit in code, but it is written exactly as
        ''' stored. The schema type nonNegativeInteger admits whole numbers from 0 upward, e.g. "3".
        ''' Text such as "-1" or "3.0" is outside that type.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RadioactiveContainerClassSpecified() As Boolean
            Get
                Return Me.radioactiveContainerClassFieldSpecified
            End Get
            Set
                Me.radioactiveContainerClassFieldSpecified = value
            End Set
        End Property
        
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
        ''' Each array item becomes a separate HazardousCommodities element directly under the
        ''' container, with no wrapper. Nothing and an empty array both write none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HazardousCommodities")>  _
        Public Property HazardousCommodities() As HazardousCommodityContent()
            Get
                Return Me.hazardousCommoditiesField
            End Get
            Set
                ' The setter stores the array reference without copying it. Items changed after
                ' assignment are still seen when the object is serialized.
                Me.hazardousCommoditiesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is one commodity inside a container. Every member is a reference type, so no Specified
    ''' flags exist here, and any member left Nothing is simply not written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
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
        ''' Each receptacle becomes its own InnerReceptacles element with no wrapper. Nothing or an
        ''' empty array writes none.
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
    ''' This holds the identifying and classification text for one hazardous commodity. Four of its
    ''' members are value types with their own Specified flags: PackingGroup, ReportableQuantity,
    ''' Percentage and the string-free flags. Strings and nested objects are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityDescription
        
        Private idField As String
        
        ''' <summary>
        ''' This is a whole number held as text, 0 or above under its nonNegativeInteger type, e.g.
        ''' "1".
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' PackingGroup is written only after PackingGroupSpecified is set True.
        ''' </summary>
        Private packingGroupField As HazardousCommodityPackingGroupType
        
        Private packingGroupFieldSpecified As Boolean
        
        Private packingDetailsField As HazardousCommodityPackingDetail
        
        ''' <summary>
        ''' False is the Boolean default. Without ReportableQuantitySpecified, an explicit False
        ''' cannot be told apart from a value that was never given, and neither is written. Once the
        ''' flag is True, True and False are both sent.
        ''' </summary>
        Private reportableQuantityField As Boolean
        
        Private reportableQuantityFieldSpecified As Boolean
        
        Private properShippingNameField As String
        
        Private technicalNameField As String
        
        ''' <summary>
        ''' The value is written with invariant formatting, so 12.5 becomes "12.5" on any machine
        ''' culture. A Percentage of 0 is sent only with PercentageSpecified True; otherwise the
        ''' element is absent.
        ''' </summary>
        Private percentageField As Decimal
        
        Private percentageFieldSpecified As Boolean
        
        Private hazardClassField As String
        
        ''' <summary>
        ''' Each string becomes a separate SubsidiaryClasses element in array order.
        ''' </summary>
        Private subsidiaryClassesField() As String
        
        Private labelTextField As String
        
        ''' <summary>
        ''' Each option becomes a ProcessingOptions element holding the enum member's XML name. An
        ''' integer cast to this enum that matches no defined member makes serialization throw
        ''' InvalidOperationException.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
    ''' This holds packing details for one commodity. An empty string in PackingInstructions still
    ''' writes an empty element, while Nothing writes none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityPackingDetail
        
        ''' <summary>
        ''' Only CargoAircraftOnlySpecified = True puts this flag on the wire, whether its value is
        ''' True or False.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        Private packingInstructionsField As String
        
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
    
    ''' <summary>
    ''' This is a quantity used both by HazardousCommodityContent.Quantity and by each inner
    ''' receptacle. Amount and QuantityType are written independently, each only under its own flag.
    ''' Units is free text sent as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityQuantityDetail
        
        ''' <summary>
        ''' For example, Amount = 2.5D with AmountSpecified = True writes an Amount element
        ''' containing "2.5". With the flag False, no Amount element is written at all.
        ''' </summary>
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
                Me.amountFieldSpecified = value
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
                Me.quantityTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This wraps a single quantity. A receptacle whose Quantity is Nothing still serializes as an
    ''' empty InnerReceptacles element when it sits in the array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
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
    ''' This holds label-text options for a commodity. LabelTextOption needs
    ''' LabelTextOptionSpecified True to be sent. CustomerSuppliedLabelText is sent whenever it is
    ''' not Nothing, independent of that flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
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
                Me.labelTextOptionFieldSpecified = value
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
    ''' This holds radionuclide data for one commodity. Radionuclide, Activity and ChemicalForm are
    ''' omitted when Nothing. The Boolean and PhysicalForm each travel only under their own
    ''' Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class RadionuclideDetail
        
        Private radionuclideField As String
        
        Private activityField As RadionuclideActivity
        
        ''' <summary>
        ''' A False here is sent only when ExceptedPackagingIsReportableQuantitySpecified is True.
        ''' </summary>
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
                Me.exceptedPackagingIsReportableQuantityFieldSpecified = value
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
                Me.physicalFormFieldSpecified = value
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
    ''' This is an activity amount. Value and UnitOfMeasure have separate flags. Setting only
    ''' ValueSpecified sends a number with no unit element, and setting only UnitOfMeasureSpecified
    ''' sends a unit with no number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class RadionuclideActivity
        
        ''' <summary>
        ''' For example, Value = 0.5D with ValueSpecified True writes "0.5" under invariant
        ''' formatting.
        ''' </summary>
        Private valueField As Decimal
        
        Private valueFieldSpecified As Boolean
        
        Private unitOfMeasureField As RadioactivityUnitOfMeasure
        
        Private unitOfMeasureFieldSpecified As Boolean
        
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value is the implicit setter argument. In Visual Basic it
                ' shadows the property Value of the same name, so this line stores the argument
                ' and does not call the property again.
                Me.valueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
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
                Me.unitOfMeasureFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This holds the net explosive figures. Type and Amount each need their own Specified flag.
    ''' Units is free text, omitted only when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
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
                Me.typeFieldSpecified = value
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
                Me.amountFieldSpecified = value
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
    ''' This holds a packaging count and unit text. Neither member has a Specified flag, so each is
    ''' omitted only when it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class HazardousCommodityPackagingDetail
        
        ''' <summary>
        ''' The count is held as text and follows nonNegativeInteger, e.g. "0" or "4"; "-2" is
        ''' outside that type.
        ''' </summary>
        Private countField As String
        
        Private unitsField As String
        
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
    ''' This holds signer details as three plain strings. Nothing omits an element, while an empty
    ''' string writes an empty element such as an empty ContactName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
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
    ''' These are radioactivity readings. TransportIndex, SurfaceReading and CriticalitySafetyIndex
    ''' are Decimals, so each stays at 0 and is left unsent until its own Specified flag is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class RadioactivityDetail
        
        ''' <summary>
        ''' A real reading of 0 has to be sent by setting TransportIndexSpecified True; otherwise it
        ''' is indistinguishable from no reading.
        ''' </summary>
        Private transportIndexField As Decimal
        
        Private transportIndexFieldSpecified As Boolean
        
        Private surfaceReadingField As Decimal
        
        Private surfaceReadingFieldSpecified As Boolean
        
        Private criticalitySafetyIndexField As Decimal
        
        Private criticalitySafetyIndexFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the same Dimensions type used on package line items. The reference is stored as
        ''' given, so sharing one instance between objects shares its later changes.
        ''' </summary>
        Private dimensionsField As Dimensions
        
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
                Me.transportIndexFieldSpecified = value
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
                Me.surfaceReadingFieldSpecified = value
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
                Me.criticalitySafetyIndexFieldSpecified = value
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
    
    ''' <summary>
    ''' These are package measurements as whole-number text. For example, Length "12", Width "8" and
    ''' Height "6" are written as given. A fractional size such as "12.5" falls outside
    ''' nonNegativeInteger, so it has to be made whole before assignment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Dimensions
        
        Private lengthField As String
        
        Private widthField As String
        
        Private heightField As String
        
        ''' <summary>
        ''' Units is written only when UnitsSpecified is True. Without it the numbers reach the XML
        ''' with no unit element.
        ''' </summary>
        Private unitsField As LinearUnits
        
        Private unitsFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Length() As String
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Width() As String
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Height() As String
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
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
    
    ''' <summary>
    ''' This is one reference entry of a given type and text. The type travels only with
    ''' CustomerReferenceTypeSpecified True, while Value is sent whenever it is not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomerReference
        
        Private customerReferenceTypeField As CustomerReferenceType
        
        Private customerReferenceTypeFieldSpecified As Boolean
        
        Private valueField As String
        
        Public Property CustomerReferenceType() As CustomerReferenceType
            Get
                Return Me.customerReferenceTypeField
            End Get
            Set
                Me.customerReferenceTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomerReferenceTypeSpecified() As Boolean
            Get
                Return Me.customerReferenceTypeFieldSpecified
            End Get
            Set
                Me.customerReferenceTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' As in RadionuclideActivity, value here is the setter argument rather than the
                ' Value property. Names are case-insensitive, so the field has to keep a different
                ' name.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is one package line in a rating request. Integers are held as text, nested objects are
    ''' omitted when Nothing, and PhysicalPackaging needs its Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class RequestedPackageLineItem
        
        ''' <summary>
        ''' positiveInteger starts at 1, so "1" is the lowest valid sequence number and "0" is
        ''' outside the type.
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' nonNegativeInteger, unlike SequenceNumber, admits "0".
        ''' </summary>
        Private groupNumberField As String
        
        ''' <summary>
        ''' This is a whole number from "0" upward, held as text and written unchanged.
        ''' </summary>
        Private groupPackageCountField As String
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        Private insuredValueField As Money
        
        Private weightField As Weight
        
        Private dimensionsField As Dimensions
        
        Private physicalPackagingField As PhysicalPackagingType
        
        ''' <summary>
        ''' Set this True after assigning PhysicalPackaging, or no PhysicalPackaging element is
        ''' sent.
        ''' </summary>
        Private physicalPackagingFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemDescriptionForClearanceField As String
        
        Private customerReferencesField() As CustomerReference
        
        Private specialServicesRequestedField As PackageSpecialServicesRequested
        
        Private contentRecordsField() As ContentRecord
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupNumber() As String
            Get
                Return Me.groupNumberField
            End Get
            Set
                Me.groupNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupPackageCount() As String
            Get
                Return Me.groupPackageCountField
            End Get
            Set
                Me.groupPackageCountField = value
            End Set
        End Property
        
        Public Property VariableHandlingChargeDetail() As VariableHandlingChargeDetail
            Get
                Return Me.variableHandlingChargeDetailField
            End Get
            Set
                Me.variableHandlingChargeDetailField = value
            End Set
        End Property
        
        Public Property InsuredValue() As Money
            Get
                Return Me.insuredValueField
            End Get
            Set
                Me.insuredValueField = value
            End Set
        End Property
        
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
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
        
        Public Property PhysicalPackaging() As PhysicalPackagingType
            Get
                Return Me.physicalPackagingField
            End Get
            Set
                Me.physicalPackagingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalPackagingSpecified() As Boolean
            Get
                Return Me.physicalPackagingFieldSpecified
            End Get
            Set
                Me.physicalPackagingFieldSpecified = value
            End Set
        End Property
        
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
            End Set
        End Property
        
        Public Property ItemDescriptionForClearance() As String
            Get
                Return Me.itemDescriptionForClearanceField
            End Get
            Set
                Me.itemDescriptionForClearanceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each reference becomes its own CustomerReferences element under the line item, with no
        ''' wrapper. Nothing or an empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                ' The array is stored by reference; later edits to its items show up in the
                ' serialized request.
                Me.customerReferencesField = value
            End Set
        End Property
        
        Public Property SpecialServicesRequested() As PackageSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each record becomes a separate ContentRecords element in array order, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ContentRecords")>  _
        Public Property ContentRecords() As ContentRecord()
            Get
                Return Me.contentRecordsField
            End Get
            Set
                Me.contentRecordsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This holds a handling-charge setting. FixedValue is sent whenever it is not Nothing.
    ''' PercentValue, RateElementBasis and RateTypeBasis are each sent only under their own
    ''' Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class VariableHandlingChargeDetail
        
        Private fixedValueField As Money
        
        ''' <summary>
        ''' For example, PercentValue = 10D with PercentValueSpecified True writes "10". The default
        ''' 0 is never sent unless the flag is set.
        ''' </summary>
        Private percentValueField As Decimal
        
        Private percentValueFieldSpecified As Boolean
        
        Private rateElementBasisField As RateElementBasisType
        
        Private rateElementBasisFieldSpecified As Boolean
        
        Private rateTypeBasisField As RateTypeBasisType
        
        Private rateTypeBasisFieldSpecified As Boolean
        
        Public Property FixedValue() As Money
            Get
                Return Me.fixedValueField
            End Get
            Set
                Me.fixedValueField = value
            End Set
        End Property
        
        Public Property PercentValue() As Decimal
            Get
                Return Me.percentValueField
            End Get
            Set
                Me.percentValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentValueSpecified() As Boolean
            Get
                Return Me.percentValueFieldSpecified
            End Get
            Set
                Me.percentValueFieldSpecified = value
            End Set
        End Property
        
        Public Property RateElementBasis() As RateElementBasisType
            Get
                Return Me.rateElementBasisField
            End Get
            Set
                Me.rateElementBasisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateElementBasisSpecified() As Boolean
            Get
                Return Me.rateElementBasisFieldSpecified
            End Get
            Set
                Me.rateElementBasisFieldSpecified = value
            End Set
        End Property
        
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set
                Me.rateTypeBasisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This holds return-instruction settings, namely a document format and free text. Both members
    ''' are references and are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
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
    ''' This is a document format description. It mixes a flat list (Dispositions) with a wrapped
    ''' list (OptionsRequested), so the two arrays serialize in different shapes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ShippingDocumentFormat
        
        Private dispositionsField() As ShippingDocumentDispositionDetail
        
        Private topOfPageOffsetField As LinearMeasure
        
        ''' <summary>
        ''' ImageType, StockType and ProvideInstructions are value types, each sent only while its
        ''' own Specified flag is True.
        ''' </summary>
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private stockTypeField As ShippingDocumentStockType
        
        Private stockTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' An explicit False for ProvideInstructions is sent only with ProvideInstructionsSpecified
        ''' True; otherwise no element is written.
        ''' </summary>
        Private provideInstructionsField As Boolean
        
        Private provideInstructionsFieldSpecified As Boolean
        
        Private optionsRequestedField() As DocumentFormatOptionType
        
        Private localizationField As Localization
        
        ''' <summary>
        ''' This is a flat list. Each item becomes its own Dispositions element directly under the
        ''' format, with no wrapper element. Nothing and an empty array both write no Dispositions
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Dispositions")>  _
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProvideInstructionsSpecified() As Boolean
            Get
                Return Me.provideInstructionsFieldSpecified
            End Get
            Set
                Me.provideInstructionsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a wrapped list, unlike the flat arrays elsewhere in this file. One
        ''' OptionsRequested element holds one Options element per item. Nothing leaves out the
        ''' wrapper, while an empty array writes an empty OptionsRequested element, so the two reach
        ''' the service differently.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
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
    End Class
    
End Namespace
