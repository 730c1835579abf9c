Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v14
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class DangerousGoodsContainer
        
        ''' <summary>
        ''' DangerousGoodsContainer describes one container: its packing type, container type,
        ''' radioactive class, how many containers, and the commodities inside. XmlSerializer writes
        ''' the elements in the order the properties are declared. Each element is named after its
        ''' property unless an XmlElement name is given. So renaming or reordering properties here
        ''' changes the XML that is sent.
        ''' </summary>
        Private packingTypeField As HazardousContainerPackingType
        
        ''' <summary>
        ''' XmlSerializer writes PackingType only while this flag is True. When it reads the element
        ''' back, it sets the flag True. The flag starts False, so assigning PackingType alone sends
        ''' nothing. An unset PackingType reads as the enum's first member, so check this flag to
        ''' tell that apart from a real value.
        ''' </summary>
        Private packingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Nothing string is left out of the XML. An empty string is written as an empty
        ''' ContainerType element, so Nothing and "" are not interchangeable.
        ''' </summary>
        Private containerTypeField As String
        
        ''' <summary>
        ''' RadioactiveContainerClass is a value type and cannot be Nothing. It is written only
        ''' together with RadioactiveContainerClassSpecified = True.
        ''' </summary>
        Private radioactiveContainerClassField As RadioactiveContainerClassType
        
        Private radioactiveContainerClassFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is a string because the schema type nonNegativeInteger has no upper bound. The
        ''' setter checks nothing. With Option Strict Off, assigning the Integer 3 compiles and
        ''' stores "3", and a text such as "-1" is stored as given.
        ''' </summary>
        Private numberOfContainersField As String
        
        ''' <summary>
        ''' Each array item becomes its own HazardousCommodities element directly under the
        ''' container, with no wrapper element. A Nothing array and an empty array both write no
        ''' element. The setter keeps the caller's array reference, so changes made to that array
        ''' after assignment still show up when the request is serialized.
        ''' </summary>
        Private hazardousCommoditiesField() As HazardousCommodityContent
        
        '''<remarks/>
        Public Property PackingType() As HazardousContainerPackingType
            Get
                ' DebuggerStepThrough on the class makes the debugger step over these accessors
                ' instead of into them.
                Return Me.packingTypeField
            End Get
            Set
                Me.packingTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingTypeSpecified() As Boolean
            Get
                Return Me.packingTypeFieldSpecified
            End Get
            Set
                Me.packingTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContainerType() As String
            Get
                Return Me.containerTypeField
            End Get
            Set
                Me.containerTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RadioactiveContainerClass() As RadioactiveContainerClassType
            Get
                Return Me.radioactiveContainerClassField
            End Get
            Set
                Me.radioactiveContainerClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RadioactiveContainerClassSpecified() As Boolean
            Get
                Return Me.radioactiveContainerClassFieldSpecified
            End Get
            Set
                Me.radioactiveContainerClassFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property NumberOfContainers() As String
            Get
                Return Me.numberOfContainersField
            End Get
            Set
                Me.numberOfContainersField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HazardousCommodityContent
        
        ''' <summary>
        ''' HazardousCommodityContent gathers one commodity's description, quantity, inner
        ''' receptacles, label options and radioactive or explosive details. Every member here is a
        ''' reference type, so none needs a Specified flag; a member left as Nothing is simply not
        ''' written.
        ''' </summary>
        Private descriptionField As HazardousCommodityDescription
        
        Private quantityField As HazardousCommodityQuantityDetail
        
        ''' <summary>
        ''' Each receptacle is written as a separate InnerReceptacles element, with no wrapper. Two
        ''' receptacles give two sibling InnerReceptacles elements in array order.
        ''' </summary>
        Private innerReceptaclesField() As HazardousCommodityInnerReceptacleDetail
        
        Private optionsField As HazardousCommodityOptionDetail
        
        ''' <summary>
        ''' In the declaration As RadionuclideDetail, the name resolves to the type. Inside this
        ''' class, an unqualified RadionuclideDetail in an expression means the property.
        ''' </summary>
        Private radionuclideDetailField As RadionuclideDetail
        
        Private netExplosiveDetailField As NetExplosiveDetail
        
        '''<remarks/>
        Public Property Description() As HazardousCommodityDescription
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("InnerReceptacles")>  _
        Public Property InnerReceptacles() As HazardousCommodityInnerReceptacleDetail()
            Get
                Return Me.innerReceptaclesField
            End Get
            Set
                Me.innerReceptaclesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Options() As HazardousCommodityOptionDetail
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RadionuclideDetail() As RadionuclideDetail
            Get
                Return Me.radionuclideDetailField
            End Get
            Set
                Me.radionuclideDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetExplosiveDetail() As NetExplosiveDetail
            Get
                Return Me.netExplosiveDetailField
            End Get
            Set
                Me.netExplosiveDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HazardousCommodityDescription
        
        ''' <summary>
        ''' HazardousCommodityDescription mixes strings and arrays, which are omitted when Nothing,
        ''' with value types that each need their own Specified flag set True before they are
        ''' written.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' This is nonNegativeInteger, so "0" fits the schema here.
        ''' RequestedPackageLineItem.SequenceNumber is positiveInteger, where it does not.
        ''' </summary>
        Private sequenceNumberField As String
        
        Private packingGroupField As HazardousCommodityPackingGroupType
        
        ''' <summary>
        ''' Leaving this False drops PackingGroup from the request even if PackingGroup was
        ''' assigned.
        ''' </summary>
        Private packingGroupFieldSpecified As Boolean
        
        Private packingDetailsField As HazardousCommodityPackingDetail
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so presence is carried by ReportableQuantitySpecified.
        ''' False with the flag True writes an element holding false. False with the flag False
        ''' writes nothing. After reading, False means "absent" only when the flag is also False.
        ''' </summary>
        Private reportableQuantityField As Boolean
        
        Private reportableQuantityFieldSpecified As Boolean
        
        Private properShippingNameField As String
        
        Private technicalNameField As String
        
        ''' <summary>
        ''' Decimal is written through XmlConvert, so the separator is always a period whatever the
        ''' thread culture. For example, 12.5D is written as 12.5.
        ''' </summary>
        Private percentageField As Decimal
        
        ''' <summary>
        ''' Example: Percentage = 12.5D with PercentageSpecified = True writes a Percentage element
        ''' holding 12.5. With the flag False, nothing is written. On a read with no Percentage
        ''' element, Percentage stays 0 and this flag stays False, which is why 0 alone cannot mean
        ''' "absent".
        ''' </summary>
        Private percentageFieldSpecified As Boolean
        
        Private hazardClassField As String
        
        ''' <summary>
        ''' Each string becomes its own SubsidiaryClasses element. An array of two strings writes
        ''' two sibling elements, and a Nothing entry inside the array is skipped.
        ''' </summary>
        Private subsidiaryClassesField() As String
        
        Private labelTextField As String
        
        ''' <summary>
        ''' Enum values in an array need no Specified flag. The array itself being Nothing or empty
        ''' is what leaves ProcessingOptions out.
        ''' </summary>
        Private processingOptionsField() As HazardousCommodityDescriptionProcessingOptionType
        
        Private authorizationField As String
        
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackingGroup() As HazardousCommodityPackingGroupType
            Get
                Return Me.packingGroupField
            End Get
            Set
                Me.packingGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingGroupSpecified() As Boolean
            Get
                Return Me.packingGroupFieldSpecified
            End Get
            Set
                Me.packingGroupFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackingDetails() As HazardousCommodityPackingDetail
            Get
                Return Me.packingDetailsField
            End Get
            Set
                Me.packingDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReportableQuantity() As Boolean
            Get
                Return Me.reportableQuantityField
            End Get
            Set
                Me.reportableQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReportableQuantitySpecified() As Boolean
            Get
                Return Me.reportableQuantityFieldSpecified
            End Get
            Set
                Me.reportableQuantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProperShippingName() As String
            Get
                Return Me.properShippingNameField
            End Get
            Set
                Me.properShippingNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TechnicalName() As String
            Get
                Return Me.technicalNameField
            End Get
            Set
                Me.technicalNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Percentage() As Decimal
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentageSpecified() As Boolean
            Get
                Return Me.percentageFieldSpecified
            End Get
            Set
                Me.percentageFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HazardClass() As String
            Get
                Return Me.hazardClassField
            End Get
            Set
                Me.hazardClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SubsidiaryClasses")>  _
        Public Property SubsidiaryClasses() As String()
            Get
                Return Me.subsidiaryClassesField
            End Get
            Set
                Me.subsidiaryClassesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelText() As String
            Get
                Return Me.labelTextField
            End Get
            Set
                Me.labelTextField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ProcessingOptions")>  _
        Public Property ProcessingOptions() As HazardousCommodityDescriptionProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set
                Me.processingOptionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Authorization() As String
            Get
                Return Me.authorizationField
            End Get
            Set
                Me.authorizationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HazardousCommodityPackingDetail
        
        ''' <summary>
        ''' HazardousCommodityPackingDetail pairs a cargo-aircraft flag with free-text packing
        ''' instructions. Nothing here links the two.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        ''' <summary>
        ''' CargoAircraftOnly = False is written only when this flag is True. Otherwise false and
        ''' "not given" look the same on the wire.
        ''' </summary>
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        Private packingInstructionsField As String
        
        '''<remarks/>
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackingInstructions() As String
            Get
                Return Me.packingInstructionsField
            End Get
            Set
                Me.packingInstructionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HazardousCommodityQuantityDetail
        
        ''' <summary>
        ''' HazardousCommodityQuantityDetail holds an amount, its units and a quantity type. Amount
        ''' and QuantityType each have their own flag, while Units is a string omitted when Nothing.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Example: Amount = 2.5D with AmountSpecified = True writes 2.5. Amount = 0 is written
        ''' only if this flag is True, so a zero amount has to be flagged explicitly.
        ''' </summary>
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        Private quantityTypeField As HazardousCommodityQuantityType
        
        ''' <summary>
        ''' QuantityType is independent of Amount. Either can be sent without the other, depending
        ''' on which flags are True.
        ''' </summary>
        Private quantityTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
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
        
        '''<remarks/>
        Public Property QuantityType() As HazardousCommodityQuantityType
            Get
                Return Me.quantityTypeField
            End Get
            Set
                Me.quantityTypeField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HazardousCommodityInnerReceptacleDetail
        
        ''' <summary>
        ''' HazardousCommodityInnerReceptacleDetail wraps a single quantity. If the receptacle
        ''' object exists but Quantity is Nothing, an empty InnerReceptacles element is still
        ''' written for it.
        ''' </summary>
        Private quantityField As HazardousCommodityQuantityDetail
        
        '''<remarks/>
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HazardousCommodityOptionDetail
        
        ''' <summary>
        ''' HazardousCommodityOptionDetail carries a label text option and optional customer label
        ''' text. The class does not require one when the other is set.
        ''' </summary>
        Private labelTextOptionField As HazardousCommodityLabelTextOptionType
        
        ''' <summary>
        ''' Without this flag True, LabelTextOption is never written, even when
        ''' CustomerSuppliedLabelText is.
        ''' </summary>
        Private labelTextOptionFieldSpecified As Boolean
        
        Private customerSuppliedLabelTextField As String
        
        '''<remarks/>
        Public Property LabelTextOption() As HazardousCommodityLabelTextOptionType
            Get
                Return Me.labelTextOptionField
            End Get
            Set
                Me.labelTextOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelTextOptionSpecified() As Boolean
            Get
                Return Me.labelTextOptionFieldSpecified
            End Get
            Set
                Me.labelTextOptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerSuppliedLabelText() As String
            Get
                Return Me.customerSuppliedLabelTextField
            End Get
            Set
                Me.customerSuppliedLabelTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class RadionuclideDetail
        
        ''' <summary>
        ''' RadionuclideDetail combines strings that are omitted when Nothing, an Activity object,
        ''' and two value-typed members each gated by its own Specified flag.
        ''' </summary>
        Private radionuclideField As String
        
        Private activityField As RadionuclideActivity
        
        Private exceptedPackagingIsReportableQuantityField As Boolean
        
        ''' <summary>
        ''' When this flag is True, a False value is written as false rather than left out.
        ''' </summary>
        Private exceptedPackagingIsReportableQuantityFieldSpecified As Boolean
        
        Private physicalFormField As PhysicalFormType
        
        ''' <summary>
        ''' PhysicalForm is sent only when this flag is True. After a read, an absent element leaves
        ''' PhysicalForm at the enum's first member with this flag False.
        ''' </summary>
        Private physicalFormFieldSpecified As Boolean
        
        Private chemicalFormField As String
        
        '''<remarks/>
        Public Property Radionuclide() As String
            Get
                Return Me.radionuclideField
            End Get
            Set
                Me.radionuclideField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Activity() As RadionuclideActivity
            Get
                Return Me.activityField
            End Get
            Set
                Me.activityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExceptedPackagingIsReportableQuantity() As Boolean
            Get
                Return Me.exceptedPackagingIsReportableQuantityField
            End Get
            Set
                Me.exceptedPackagingIsReportableQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExceptedPackagingIsReportableQuantitySpecified() As Boolean
            Get
                Return Me.exceptedPackagingIsReportableQuantityFieldSpecified
            End Get
            Set
                Me.exceptedPackagingIsReportableQuantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhysicalForm() As PhysicalFormType
            Get
                Return Me.physicalFormField
            End Get
            Set
                Me.physicalFormField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalFormSpecified() As Boolean
            Get
                Return Me.physicalFormFieldSpecified
            End Get
            Set
                Me.physicalFormFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChemicalForm() As String
            Get
                Return Me.chemicalFormField
            End Get
            Set
                Me.chemicalFormField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class RadionuclideActivity
        
        ''' <summary>
        ''' RadionuclideActivity pairs a Decimal value with a unit. Each has its own Specified flag,
        ''' so a value can be sent without a unit or a unit without a value.
        ''' </summary>
        Private valueField As Decimal
        
        ''' <summary>
        ''' Value = 0 is written only with this flag True. After a read, check this flag before
        ''' trusting a 0.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        Private unitOfMeasureField As RadioactivityUnitOfMeasure
        
        Private unitOfMeasureFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside Set, value is the implicit setter parameter. VB names are
                ' case-insensitive, so here value means that parameter, not this Value property,
                ' and the line stores the incoming value.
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
        Public Property UnitOfMeasure() As RadioactivityUnitOfMeasure
            Get
                Return Me.unitOfMeasureField
            End Get
            Set
                Me.unitOfMeasureField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class NetExplosiveDetail
        
        ''' <summary>
        ''' NetExplosiveDetail holds a classification, an amount and free-text units. Type and
        ''' Amount each need their own Specified flag to be written.
        ''' </summary>
        Private typeField As NetExplosiveClassificationType
        
        Private typeFieldSpecified As Boolean
        
        Private amountField As Decimal
        
        ''' <summary>
        ''' Example: Amount = 1.25D with AmountSpecified = True writes 1.25. Units is a string and
        ''' is written whenever it is not Nothing, regardless of this flag.
        ''' </summary>
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        '''<remarks/>
        Public Property Type() As NetExplosiveClassificationType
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
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class HazardousCommodityPackagingDetail
        
        ''' <summary>
        ''' HazardousCommodityPackagingDetail is a count and units pair. Count is a
        ''' nonNegativeInteger string, so "0" fits the schema. The setter does not check the text.
        ''' </summary>
        Private countField As String
        
        Private unitsField As String
        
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class DangerousGoodsSignatory
        
        ''' <summary>
        ''' DangerousGoodsSignatory holds three plain strings. Each is omitted when Nothing and
        ''' written empty when "".
        ''' </summary>
        Private contactNameField As String
        
        Private titleField As String
        
        Private placeField As String
        
        '''<remarks/>
        Public Property ContactName() As String
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Place() As String
            Get
                Return Me.placeField
            End Get
            Set
                Me.placeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class RadioactivityDetail
        
        ''' <summary>
        ''' RadioactivityDetail holds three Decimal readings, each with its own flag. A reading of 0
        ''' is sent only when its flag is True, which keeps "zero" distinct from "not given".
        ''' </summary>
        Private transportIndexField As Decimal
        
        Private transportIndexFieldSpecified As Boolean
        
        Private surfaceReadingField As Decimal
        
        Private surfaceReadingFieldSpecified As Boolean
        
        Private criticalitySafetyIndexField As Decimal
        
        Private criticalitySafetyIndexFieldSpecified As Boolean
        
        ''' <summary>
        ''' The setter stores the reference it is given. If the same Dimensions instance is also
        ''' assigned to a RequestedPackageLineItem, a change through either one shows in both.
        ''' </summary>
        Private dimensionsField As Dimensions
        
        '''<remarks/>
        Public Property TransportIndex() As Decimal
            Get
                Return Me.transportIndexField
            End Get
            Set
                Me.transportIndexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransportIndexSpecified() As Boolean
            Get
                Return Me.transportIndexFieldSpecified
            End Get
            Set
                Me.transportIndexFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SurfaceReading() As Decimal
            Get
                Return Me.surfaceReadingField
            End Get
            Set
                Me.surfaceReadingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SurfaceReadingSpecified() As Boolean
            Get
                Return Me.surfaceReadingFieldSpecified
            End Get
            Set
                Me.surfaceReadingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CriticalitySafetyIndex() As Decimal
            Get
                Return Me.criticalitySafetyIndexField
            End Get
            Set
                Me.criticalitySafetyIndexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CriticalitySafetyIndexSpecified() As Boolean
            Get
                Return Me.criticalitySafetyIndexFieldSpecified
            End Get
            Set
                Me.criticalitySafetyIndexFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class Dimensions
        
        ''' <summary>
        ''' Dimensions keeps length, width and height as nonNegativeInteger strings, so each one is
        ''' a whole number in the schema. Example: "12", "8" and "4" are written as is. A fractional
        ''' text such as "12.5" is not converted by this class.
        ''' </summary>
        Private lengthField As String
        
        Private widthField As String
        
        Private heightField As String
        
        Private unitsField As LinearUnits
        
        ''' <summary>
        ''' If this flag is False, no Units element is written even though Length, Width and Height
        ''' are. The numbers then go out without a unit.
        ''' </summary>
        Private unitsFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Length() As String
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Width() As String
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Height() As String
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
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
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class CustomerReference
        
        ''' <summary>
        ''' CustomerReference pairs a reference type with its text. In the declaration As
        ''' CustomerReferenceType, the name resolves to the enum type, not to the property of the
        ''' same name.
        ''' </summary>
        Private customerReferenceTypeField As CustomerReferenceType
        
        ''' <summary>
        ''' The reference type is written only while this flag is True. Value is written whenever it
        ''' is not Nothing, so a Value can be sent with no type.
        ''' </summary>
        Private customerReferenceTypeFieldSpecified As Boolean
        
        Private valueField As String
        
        '''<remarks/>
        Public Property CustomerReferenceType() As CustomerReferenceType
            Get
                Return Me.customerReferenceTypeField
            End Get
            Set
                Me.customerReferenceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomerReferenceTypeSpecified() As Boolean
            Get
                Return Me.customerReferenceTypeFieldSpecified
            End Get
            Set
                Me.customerReferenceTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' As in RadionuclideActivity, value here is the setter parameter and not the Value
                ' property, because VB ignores case.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class RequestedPackageLineItem
        
        ''' <summary>
        ''' RequestedPackageLineItem describes one package in a rate request. SequenceNumber is
        ''' positiveInteger, so it starts at "1" in the schema, while GroupNumber and
        ''' GroupPackageCount are nonNegativeInteger and allow "0". None of the setters checks its
        ''' text.
        ''' </summary>
        Private sequenceNumberField As String
        
        Private groupNumberField As String
        
        Private groupPackageCountField As String
        
        ''' <summary>
        ''' Left as Nothing, no handling charge detail is written for this package.
        ''' </summary>
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        Private insuredValueField As Money
        
        Private weightField As Weight
        
        Private dimensionsField As Dimensions
        
        Private physicalPackagingField As PhysicalPackagingType
        
        ''' <summary>
        ''' PhysicalPackaging is sent only when this flag is True. Otherwise the enum's default
        ''' member stays local and is never sent.
        ''' </summary>
        Private physicalPackagingFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        ''' <summary>
        ''' ItemDescription and ItemDescriptionForClearance are separate elements. Setting one does
        ''' not fill the other.
        ''' </summary>
        Private itemDescriptionForClearanceField As String
        
        ''' <summary>
        ''' Each reference becomes its own CustomerReferences element with no wrapper, in array
        ''' order. A Nothing entry inside the array is skipped.
        ''' </summary>
        Private customerReferencesField() As CustomerReference
        
        Private specialServicesRequestedField As PackageSpecialServicesRequested
        
        ''' <summary>
        ''' Each record becomes a separate ContentRecords element, with no wrapper. A Nothing or
        ''' empty array writes none.
        ''' </summary>
        Private contentRecordsField() As ContentRecord
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupNumber() As String
            Get
                Return Me.groupNumberField
            End Get
            Set
                Me.groupNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupPackageCount() As String
            Get
                Return Me.groupPackageCountField
            End Get
            Set
                Me.groupPackageCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableHandlingChargeDetail() As VariableHandlingChargeDetail
            Get
                Return Me.variableHandlingChargeDetailField
            End Get
            Set
                Me.variableHandlingChargeDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InsuredValue() As Money
            Get
                Return Me.insuredValueField
            End Get
            Set
                Me.insuredValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhysicalPackaging() As PhysicalPackagingType
            Get
                Return Me.physicalPackagingField
            End Get
            Set
                Me.physicalPackagingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalPackagingSpecified() As Boolean
            Get
                Return Me.physicalPackagingFieldSpecified
            End Get
            Set
                Me.physicalPackagingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemDescriptionForClearance() As String
            Get
                Return Me.itemDescriptionForClearanceField
            End Get
            Set
                Me.itemDescriptionForClearanceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialServicesRequested() As PackageSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class VariableHandlingChargeDetail
        
        ''' <summary>
        ''' VariableHandlingChargeDetail can carry a fixed amount, a percentage, or both. Nothing in
        ''' this class stops both from being set, and each one that is present is written.
        ''' </summary>
        Private fixedValueField As Money
        
        Private percentValueField As Decimal
        
        ''' <summary>
        ''' PercentValue = 0 is written only with this flag True. Setting PercentValue without the
        ''' flag sends no percentage at all.
        ''' </summary>
        Private percentValueFieldSpecified As Boolean
        
        Private rateElementBasisField As RateElementBasisType
        
        ''' <summary>
        ''' The two basis enums each have their own flag. A basis is sent only when its flag is
        ''' True, independently of the other.
        ''' </summary>
        Private rateElementBasisFieldSpecified As Boolean
        
        Private rateTypeBasisField As RateTypeBasisType
        
        Private rateTypeBasisFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property FixedValue() As Money
            Get
                Return Me.fixedValueField
            End Get
            Set
                Me.fixedValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PercentValue() As Decimal
            Get
                Return Me.percentValueField
            End Get
            Set
                Me.percentValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentValueSpecified() As Boolean
            Get
                Return Me.percentValueFieldSpecified
            End Get
            Set
                Me.percentValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RateElementBasis() As RateElementBasisType
            Get
                Return Me.rateElementBasisField
            End Get
            Set
                Me.rateElementBasisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateElementBasisSpecified() As Boolean
            Get
                Return Me.rateElementBasisFieldSpecified
            End Get
            Set
                Me.rateElementBasisFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set
                Me.rateTypeBasisField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ReturnInstructionsDetail
        
        ''' <summary>
        ''' ReturnInstructionsDetail holds a document format and custom text. Format is a class, so
        ''' it needs no flag; if it is Nothing, no Format element is written.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        Private customTextField As String
        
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
        Public Property CustomText() As String
            Get
                Return Me.customTextField
            End Get
            Set
                Me.customTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Partial Public Class ShippingDocumentFormat
        
        ''' <summary>
        ''' Each disposition is written as a separate Dispositions element, with no wrapper.
        ''' </summary>
        Private dispositionsField() As ShippingDocumentDispositionDetail
        
        Private topOfPageOffsetField As LinearMeasure
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private stockTypeField As ShippingDocumentStockType
        
        Private stockTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' ProvideInstructions = False is sent only when ProvideInstructionsSpecified is True.
        ''' Otherwise it is left out entirely.
        ''' </summary>
        Private provideInstructionsField As Boolean
        
        Private provideInstructionsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the other arrays here, OptionsRequested has no XmlElement attribute. It is
        ''' written as one OptionsRequested wrapper holding one Options element per value. Nothing
        ''' omits the wrapper, while an empty array writes an empty OptionsRequested element.
        ''' </summary>
        Private optionsRequestedField() As DocumentFormatOptionType
        
        ''' <summary>
        ''' Localization is a reference. If it is Nothing, no Localization element is written.
        ''' </summary>
        Private localizationField As Localization
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Dispositions")>  _
        Public Property Dispositions() As ShippingDocumentDispositionDetail()
            Get
                Return Me.dispositionsField
            End Get
            Set
                Me.dispositionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TopOfPageOffset() As LinearMeasure
            Get
                Return Me.topOfPageOffsetField
            End Get
            Set
                Me.topOfPageOffsetField = value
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
        Public Property StockType() As ShippingDocumentStockType
            Get
                Return Me.stockTypeField
            End Get
            Set
                Me.stockTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StockTypeSpecified() As Boolean
            Get
                Return Me.stockTypeFieldSpecified
            End Get
            Set
                Me.stockTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProvideInstructions() As Boolean
            Get
                Return Me.provideInstructionsField
            End Get
            Set
                Me.provideInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProvideInstructionsSpecified() As Boolean
            Get
                Return Me.provideInstructionsFieldSpecified
            End Get
            Set
                Me.provideInstructionsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property OptionsRequested() As DocumentFormatOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set
                Me.optionsRequestedField = value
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
End Namespace
