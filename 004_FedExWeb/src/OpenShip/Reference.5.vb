Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip
    
    ''' <summary>
    ''' One package's rate figures as carried in the service's XML. XmlSerializer maps each public
    ''' property to a child element of the same name, in declaration order, under the namespace in
    ''' XmlType. Renaming a property, reordering properties or changing that namespace changes the
    ''' XML, and elements the service sends no longer bind. DebuggerStepThrough makes the debugger
    ''' step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PackageRateDetail
        Inherits Object
        
        ''' <summary>
        ''' Enum, Boolean and Decimal fields are value types and cannot be Nothing, so each has a
        ''' matching Specified flag. XmlSerializer writes the element only while the flag is True.
        ''' On reading, it sets the flag True when the element is present. A False flag means the
        ''' element was absent, and the enum then holds its zero value, not a value the service
        ''' sent.
        ''' </summary>
        Private rateTypeField As ReturnedRateType
        
        Private rateTypeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Weight and Money members are references. Nothing makes the serializer leave the element
        ''' out, and an absent element reads back as Nothing. Check for Nothing before reading an
        ''' amount or unit.
        ''' </summary>
        Private billingWeightField As Weight
        
        Private dimWeightField As Weight
        
        Private oversizeWeightField As Weight
        
        Private baseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private netFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private netFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private netChargeField As Money
        
        Private totalRebatesField As Money
        
        ''' <summary>
        ''' The four arrays below are flattened by their XmlElement attributes: each item becomes
        ''' its own sibling element with no wrapper, in array order. Nothing and an empty array both
        ''' write no element. Callers should allow for Nothing when the service sent none. Because
        ''' the element names are fixed by the attributes, renaming these properties leaves the XML
        ''' unchanged.
        ''' </summary>
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        ''' <summary>
        ''' A single nested reference; Nothing when the element was absent.
        ''' </summary>
        Private variableHandlingChargesField As VariableHandlingCharges
        
        '''<remarks/>
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                ' Setting RateType alone sends nothing. RateTypeSpecified must also be True, or
                ' the value is silently left out of the XML. The same holds for every value-type
                ' member that has a Specified flag in these classes.
                Me.rateTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer still pairs it
                ' with RateType by the name RateType plus Specified. Renaming one property without
                ' the other breaks the pairing, and the value is then always written.
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                ' Needs RatedWeightMethodSpecified set True to be written, like RateType.
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                ' Needs MinimumChargeTypeSpecified set True to be written.
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingWeight() As Weight
            Get
                Return Me.billingWeightField
            End Get
            Set
                Me.billingWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DimWeight() As Weight
            Get
                Return Me.dimWeightField
            End Get
            Set
                Me.dimWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OversizeWeight() As Weight
            Get
                Return Me.oversizeWeightField
            End Get
            Set
                Me.oversizeWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BaseCharge() As Money
            Get
                Return Me.baseChargeField
            End Get
            Set
                Me.baseChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetFreight() As Money
            Get
                Return Me.netFreightField
            End Get
            Set
                Me.netFreightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetFedExCharge() As Money
            Get
                Return Me.netFedExChargeField
            End Get
            Set
                Me.netFedExChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetCharge() As Money
            Get
                Return Me.netChargeField
            End Get
            Set
                Me.netChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CodReturnPackageDetail
        Inherits Object
        
        ''' <summary>
        ''' Cash-on-delivery return package: the collection amount, barcodes and return label.
        ''' CollectionAmount, Barcodes and Label are references and read back as Nothing when their
        ''' elements are absent.
        ''' </summary>
        Private collectionAmountField As Money
        
        ''' <summary>
        ''' Written only while AdjustmentTypeSpecified is True; otherwise the enum's zero value
        ''' stays local.
        ''' </summary>
        Private adjustmentTypeField As CodAdjustmentType
        
        Private adjustmentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' With its Specified flag, Electronic has three states on the wire: not sent (flag False),
        ''' false and true. Setting Electronic = False without setting ElectronicSpecified sends no
        ''' element at all, so "false" and "not stated" look the same to the receiver.
        ''' </summary>
        Private electronicField As Boolean
        
        Private electronicFieldSpecified As Boolean
        
        Private barcodesField As PackageBarcodes
        
        ''' <summary>
        ''' The return label arrives as a ShippingDocument reference; Nothing when the reply carried
        ''' no label.
        ''' </summary>
        Private labelField As ShippingDocument
        
        '''<remarks/>
        Public Property CollectionAmount() As Money
            Get
                Return Me.collectionAmountField
            End Get
            Set
                Me.collectionAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdjustmentType() As CodAdjustmentType
            Get
                Return Me.adjustmentTypeField
            End Get
            Set
                Me.adjustmentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AdjustmentTypeSpecified() As Boolean
            Get
                Return Me.adjustmentTypeFieldSpecified
            End Get
            Set
                Me.adjustmentTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Electronic() As Boolean
            Get
                Return Me.electronicField
            End Get
            Set
                Me.electronicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ElectronicSpecified() As Boolean
            Get
                Return Me.electronicFieldSpecified
            End Get
            Set
                Me.electronicFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Barcodes() As PackageBarcodes
            Get
                Return Me.barcodesField
            End Get
            Set
                Me.barcodesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedHazardousPackageDetail
        Inherits Object
        
        ''' <summary>
        ''' Hazardous-goods detail for one completed package. It nests Containers, then
        ''' HazardousCommodities, then Description, Quantity, Options and NetExplosiveDetail. Any
        ''' level may be Nothing, so walk the chain with a check at each step.
        ''' </summary>
        Private referenceIdField As String
        
        ''' <summary>
        ''' Accessibility, CargoAircraftOnly, Regulation, RadioactiveTransportIndex and LabelType
        ''' each have their own Specified flag. Any subset may be present, and each flag must be
        ''' read before its value.
        ''' </summary>
        Private accessibilityField As DangerousGoodsAccessibilityType
        
        Private accessibilityFieldSpecified As Boolean
        
        ''' <summary>
        ''' A False here with CargoAircraftOnlySpecified False means the element was absent, not
        ''' that the package is allowed on other aircraft. Read the flag first.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        Private regulationField As HazardousCommodityRegulationType
        
        Private regulationFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so a 0 here is ambiguous on its own. With
        ''' RadioactiveTransportIndexSpecified True it is a sent zero; with the flag False no
        ''' element was present. Test the flag before treating 0 as a real index.
        ''' </summary>
        Private radioactiveTransportIndexField As Decimal
        
        Private radioactiveTransportIndexFieldSpecified As Boolean
        
        Private labelTypeField As RadioactiveLabelType
        
        Private labelTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Flattened into repeated Containers elements. Nothing or an empty array writes none.
        ''' </summary>
        Private containersField() As ValidatedHazardousContainer
        
        '''<remarks/>
        Public Property ReferenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Accessibility() As DangerousGoodsAccessibilityType
            Get
                Return Me.accessibilityField
            End Get
            Set
                Me.accessibilityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AccessibilitySpecified() As Boolean
            Get
                Return Me.accessibilityFieldSpecified
            End Get
            Set
                Me.accessibilityFieldSpecified = value
            End Set
        End Property
        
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
        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set
                Me.regulationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegulationSpecified() As Boolean
            Get
                Return Me.regulationFieldSpecified
            End Get
            Set
                Me.regulationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RadioactiveTransportIndex() As Decimal
            Get
                Return Me.radioactiveTransportIndexField
            End Get
            Set
                Me.radioactiveTransportIndexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RadioactiveTransportIndexSpecified() As Boolean
            Get
                Return Me.radioactiveTransportIndexFieldSpecified
            End Get
            Set
                Me.radioactiveTransportIndexFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelType() As RadioactiveLabelType
            Get
                Return Me.labelTypeField
            End Get
            Set
                Me.labelTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelTypeSpecified() As Boolean
            Get
                Return Me.labelTypeFieldSpecified
            End Get
            Set
                Me.labelTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Containers")>  _
        Public Property Containers() As ValidatedHazardousContainer()
            Get
                Return Me.containersField
            End Get
            Set
                Me.containersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ValidatedHazardousContainer
        Inherits Object
        
        ''' <summary>
        ''' One container of hazardous commodities. QValue is a Decimal with its own flag, so a 0
        ''' counts as sent only when QValueSpecified is True.
        ''' </summary>
        Private qValueField As Decimal
        
        Private qValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Flattened into repeated HazardousCommodities elements with no wrapper.
        ''' </summary>
        Private hazardousCommoditiesField() As ValidatedHazardousCommodityContent
        
        '''<remarks/>
        Public Property QValue() As Decimal
            Get
                Return Me.qValueField
            End Get
            Set
                Me.qValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QValueSpecified() As Boolean
            Get
                Return Me.qValueFieldSpecified
            End Get
            Set
                Me.qValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("HazardousCommodities")>  _
        Public Property HazardousCommodities() As ValidatedHazardousCommodityContent()
            Get
                Return Me.hazardousCommoditiesField
            End Get
            Set
                Me.hazardousCommoditiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ValidatedHazardousCommodityContent
        Inherits Object
        
        ''' <summary>
        ''' Description, Quantity, Options and NetExplosiveDetail are references and may each be
        ''' Nothing independently. MassPoints is the only value type here and the only member with a
        ''' Specified flag.
        ''' </summary>
        Private descriptionField As ValidatedHazardousCommodityDescription
        
        Private quantityField As HazardousCommodityQuantityDetail
        
        ''' <summary>
        ''' Read MassPointsSpecified before using this. An absent element leaves 0, which cannot be
        ''' told apart from a sent 0 without the flag.
        ''' </summary>
        Private massPointsField As Decimal
        
        Private massPointsFieldSpecified As Boolean
        
        Private optionsField As HazardousCommodityOptionDetail
        
        Private netExplosiveDetailField As NetExplosiveDetail
        
        '''<remarks/>
        Public Property Description() As ValidatedHazardousCommodityDescription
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
        Public Property MassPoints() As Decimal
            Get
                Return Me.massPointsField
            End Get
            Set
                Me.massPointsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MassPointsSpecified() As Boolean
            Get
                Return Me.massPointsFieldSpecified
            End Get
            Set
                Me.massPointsFieldSpecified = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ValidatedHazardousCommodityDescription
        Inherits Object
        
        ''' <summary>
        ''' String members need no Specified flag. Nothing leaves the element out, while an empty
        ''' string writes an empty element, so the two are not interchangeable on the wire.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Held as a String but typed nonNegativeInteger. The serializer keeps it as text and does
        ''' no arithmetic, so the value must be a plain digit string such as "0" or "12". Parse it
        ''' before comparing numerically: as text, "10" sorts before "9".
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' Written only while PackingGroupSpecified is True.
        ''' </summary>
        Private packingGroupField As HazardousCommodityPackingGroupType
        
        Private packingGroupFieldSpecified As Boolean
        
        Private packingInstructionsField As String
        
        Private properShippingNameField As String
        
        Private properShippingNameAndDescriptionField As String
        
        Private technicalNameField As String
        
        Private hazardClassField As String
        
        ''' <summary>
        ''' Each string becomes its own SubsidiaryClasses element, in array order. Nothing or an
        ''' empty array writes none.
        ''' </summary>
        Private subsidiaryClassesField() As String
        
        Private symbolsField As String
        
        Private tunnelRestrictionCodeField As String
        
        Private specialProvisionsField As String
        
        ''' <summary>
        ''' An array of enum values needs no Specified flag: absence is expressed by Nothing or an
        ''' empty array, and each item is written as its own Attributes element.
        ''' </summary>
        Private attributesField() As HazardousCommodityAttributeType
        
        Private authorizationField As String
        
        Private labelTextField As String
        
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
        Public Property PackingInstructions() As String
            Get
                Return Me.packingInstructionsField
            End Get
            Set
                Me.packingInstructionsField = value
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
        Public Property ProperShippingNameAndDescription() As String
            Get
                Return Me.properShippingNameAndDescriptionField
            End Get
            Set
                Me.properShippingNameAndDescriptionField = value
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
        Public Property Symbols() As String
            Get
                Return Me.symbolsField
            End Get
            Set
                Me.symbolsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TunnelRestrictionCode() As String
            Get
                Return Me.tunnelRestrictionCodeField
            End Get
            Set
                Me.tunnelRestrictionCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialProvisions() As String
            Get
                Return Me.specialProvisionsField
            End Get
            Set
                Me.specialProvisionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Attributes")>  _
        Public Property Attributes() As HazardousCommodityAttributeType()
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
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
        
        '''<remarks/>
        Public Property LabelText() As String
            Get
                Return Me.labelTextField
            End Get
            Set
                Me.labelTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class HazardousCommodityQuantityDetail
        Inherits Object
        
        ''' <summary>
        ''' Amount is a Decimal with a Specified flag. Units is a String and QuantityType is an enum
        ''' with its own flag. Each of the three is sent or omitted independently of the others.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Amount = 2.5 with AmountSpecified False writes no Amount element. Setting the flag True
        ''' writes it.
        ''' </summary>
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        ''' <summary>
        ''' Written only while QuantityTypeSpecified is True.
        ''' </summary>
        Private quantityTypeField As HazardousCommodityQuantityType
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class HazardousCommodityOptionDetail
        Inherits Object
        
        ''' <summary>
        ''' Written only while LabelTextOptionSpecified is True. CustomerSuppliedLabelText is a
        ''' String and is sent whenever it is not Nothing, whatever that flag says.
        ''' </summary>
        Private labelTextOptionField As HazardousCommodityLabelTextOptionType
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class NetExplosiveDetail
        Inherits Object
        
        ''' <summary>
        ''' Type and Amount have separate Specified flags, so either can be sent without the other.
        ''' Units is a String and is omitted only when Nothing.
        ''' </summary>
        Private typeField As NetExplosiveClassificationType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Check AmountSpecified before using this; an absent element leaves 0.
        ''' </summary>
        Private amountField As Decimal
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetCreateOpenShipmentResultsRequest
        Inherits Object
        
        ''' <summary>
        ''' Request for the results of an open-shipment job. All members are references with no
        ''' Specified flags, so any member left Nothing is simply not written.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' As a String, JobId left as Nothing drops the element, while an empty string sends an
        ''' empty JobId element.
        ''' </summary>
        Private jobIdField As String
        
        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class AddPackagesToOpenShipmentReply
        Inherits Object
        
        ''' <summary>
        ''' HighestSeverity has no Specified flag, so it is always written when serialized. On
        ''' reading, an absent element leaves the enum's zero value, which cannot be told apart from
        ''' a reply that sent that value.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Flattened into repeated Notifications elements. Allow for Nothing when the reply carried
        ''' none, before looping.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        ''' <summary>
        ''' Read ServiceTypeSpecified before using ServiceType. False means the reply carried no
        ''' service type, and the enum holds its zero value.
        ''' </summary>
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing when the reply carried no completed shipment detail; check before reading its
        ''' members.
        ''' </summary>
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        ''' <summary>
        ''' Flattened into repeated ErrorLabels elements. Allow for Nothing when none were returned.
        ''' </summary>
        Private errorLabelsField() As ShippingDocument
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class AddPackagesToOpenShipmentRequest
        Inherits Object
        
        ''' <summary>
        ''' Request that adds packages to an open shipment. No member has a Specified flag, so
        ''' members left Nothing are omitted and the rest are written in declaration order.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' Index is a plain String with no DataType, so it is written exactly as given and never
        ''' converted.
        ''' </summary>
        Private indexField As String
        
        ''' <summary>
        ''' Each action becomes its own Actions element in array order. Nothing or an empty array
        ''' sends no actions.
        ''' </summary>
        Private actionsField() As AddPackagesToOpenShipmentActionType
        
        ''' <summary>
        ''' Each line item becomes its own RequestedPackageLineItems element, keeping array order.
        ''' Nothing or an empty array sends no packages.
        ''' </summary>
        Private requestedPackageLineItemsField() As RequestedPackageLineItem
        
        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Actions")>  _
        Public Property Actions() As AddPackagesToOpenShipmentActionType()
            Get
                Return Me.actionsField
            End Get
            Set
                Me.actionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RequestedPackageLineItems")>  _
        Public Property RequestedPackageLineItems() As RequestedPackageLineItem()
            Get
                Return Me.requestedPackageLineItemsField
            End Get
            Set
                Me.requestedPackageLineItemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class RequestedPackageLineItem
        Inherits Object
        
        ''' <summary>
        ''' SequenceNumber, GroupNumber and GroupPackageCount are Strings carrying XSD integer
        ''' types, and the serializer writes them as the given text. SequenceNumber is
        ''' positiveInteger, so it must be a digit string of at least "1"; "0" falls outside that
        ''' type. The two group fields are nonNegativeInteger and allow "0".
        ''' </summary>
        Private sequenceNumberField As String
        
        Private groupNumberField As String
        
        Private groupPackageCountField As String
        
        ''' <summary>
        ''' Flattened into repeated TrackingIds elements; Nothing or empty sends none.
        ''' </summary>
        Private trackingIdsField() As TrackingId
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        ''' <summary>
        ''' InsuredValue, Weight and Dimensions are references. Leaving any of them Nothing omits
        ''' its element entirely rather than sending a zero.
        ''' </summary>
        Private insuredValueField As Money
        
        Private weightField As Weight
        
        Private dimensionsField As Dimensions
        
        ''' <summary>
        ''' Written only while PhysicalPackagingSpecified is True. Otherwise the enum's zero value
        ''' stays local and no element is sent.
        ''' </summary>
        Private physicalPackagingField As PhysicalPackagingType
        
        Private physicalPackagingFieldSpecified As Boolean
        
        ''' <summary>
        ''' ItemDescription and ItemDescriptionForClearance are separate elements, each omitted only
        ''' when Nothing. An empty string still writes an empty element.
        ''' </summary>
        Private itemDescriptionField As String
        
        Private itemDescriptionForClearanceField As String
        
        ''' <summary>
        ''' CustomerReferences, ContentRecords and Commodities are each flattened into repeated
        ''' elements named by their XmlElement attributes, with no wrapper element.
        ''' </summary>
        Private customerReferencesField() As CustomerReference
        
        ''' <summary>
        ''' A single nested reference; Nothing omits the whole element.
        ''' </summary>
        Private specialServicesRequestedField As PackageSpecialServicesRequested
        
        Private contentRecordsField() As ContentRecord
        
        Private commoditiesField() As Commodity
        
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
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>  _
        Public Property TrackingIds() As TrackingId()
            Get
                Return Me.trackingIdsField
            End Get
            Set
                Me.trackingIdsField = value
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Commodities")>  _
        Public Property Commodities() As Commodity()
            Get
                Return Me.commoditiesField
            End Get
            Set
                Me.commoditiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class VariableHandlingChargeDetail
        Inherits Object
        
        ''' <summary>
        ''' FixedValue is a Money reference and is written whenever it is not Nothing. PercentValue,
        ''' RateElementBasis and RateTypeBasis are value types, each written only while its own
        ''' Specified flag is True.
        ''' </summary>
        Private fixedValueField As Money
        
        ''' <summary>
        ''' The serializer writes the Decimal as given, with no scaling. PercentValue = 5 with
        ''' PercentValueSpecified False writes nothing; with the flag True it writes 5.
        ''' </summary>
        Private percentValueField As Decimal
        
        Private percentValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Needs RateElementBasisSpecified set True to be written.
        ''' </summary>
        Private rateElementBasisField As RateElementBasisType
        
        Private rateElementBasisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Needs RateTypeBasisSpecified set True to be written. This flag is independent of the
        ''' RateElementBasis flag, so either basis can be sent alone.
        ''' </summary>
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
    
End Namespace
