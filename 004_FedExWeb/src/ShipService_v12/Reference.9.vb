Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipService_v12
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class PackageRating
        
        ''' <summary>
        ''' Rating for one package as the service returns it. Members are plain fields with no
        ''' checks, so any mix of values in a reply is stored as received. Edits in this file are
        ''' lost when the web reference is updated, so add members in a separate Partial
        ''' declaration.
        ''' </summary>
        Private actualRateTypeField As ReturnedRateType
        
        ''' <summary>
        ''' ActualRateType is an enum value type and cannot be Nothing, so this flag is the only
        ''' record of whether the element was present. It stays False until the serializer reads the
        ''' element or code sets it.
        ''' </summary>
        Private actualRateTypeFieldSpecified As Boolean
        
        Private effectiveNetDiscountField As Money
        
        Private packageRateDetailsField() As PackageRateDetail
        
        Public Property ActualRateType() As ReturnedRateType
            Get
                Return Me.actualRateTypeField
            End Get
            Set
                Me.actualRateTypeField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag off the wire. XmlSerializer pairs a member X with XSpecified:
        ''' while this is False, ActualRateType is left out of outgoing XML even if it was assigned.
        ''' Set the value and the flag together.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActualRateTypeSpecified() As Boolean
            Get
                Return Me.actualRateTypeFieldSpecified
            End Get
            Set
                Me.actualRateTypeFieldSpecified = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Money is a reference type, so there is no Specified flag. Nothing leaves the element
        ''' out.
        ''' </summary>
        Public Property EffectiveNetDiscount() As Money
            Get
                Return Me.effectiveNetDiscountField
            End Get
            Set
                Me.effectiveNetDiscountField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' This maps to repeated PackageRateDetails elements with no wrapper, one array item per
        ''' element. A Nothing array writes no elements, so check for Nothing before indexing a
        ''' reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PackageRateDetails")>  _
        Public Property PackageRateDetails() As PackageRateDetail()
            Get
                Return Me.packageRateDetailsField
            End Get
            Set
                Me.packageRateDetailsField = Value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class PackageRateDetail
        
        ''' <summary>
        ''' One rate breakdown for a package. Totals and net amounts are kept exactly as sent.
        ''' Nothing here recomputes them or checks them against the itemized Surcharges, Taxes,
        ''' Rebates or FreightDiscounts arrays.
        ''' </summary>
        Private rateTypeField As ReturnedRateType
        
        ''' <summary>
        ''' The three enum fields below each have a Specified partner. An enum left unset holds its
        ''' first member (value 0), so the flag is what tells "not sent" apart from that member.
        ''' </summary>
        Private rateTypeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Weight is a reference type, so Nothing means the element was absent. Check each weight
        ''' before reading through it.
        ''' </summary>
        Private billingWeightField As Weight
        
        Private dimWeightField As Weight
        
        Private oversizeWeightField As Weight
        
        ''' <summary>
        ''' Each Money amount is independent. A reply may fill some amounts and leave others
        ''' Nothing.
        ''' </summary>
        Private baseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private netFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private netFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private netChargeField As Money
        
        Private totalRebatesField As Money
        
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Only when this is True does RateType reach outgoing XML. Reading RateType while this is
        ''' False yields the enum's zero value, not a value from the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = Value
            End Set
        End Property
        
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                Me.ratedWeightMethodField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as RateTypeSpecified, applied to RatedWeightMethod.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = Value
            End Set
        End Property
        
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                Me.minimumChargeTypeField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as RateTypeSpecified, applied to MinimumChargeType.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = Value
            End Set
        End Property
        
        Public Property BillingWeight() As Weight
            Get
                Return Me.billingWeightField
            End Get
            Set
                Me.billingWeightField = Value
            End Set
        End Property
        
        Public Property DimWeight() As Weight
            Get
                Return Me.dimWeightField
            End Get
            Set
                Me.dimWeightField = Value
            End Set
        End Property
        
        Public Property OversizeWeight() As Weight
            Get
                Return Me.oversizeWeightField
            End Get
            Set
                Me.oversizeWeightField = Value
            End Set
        End Property
        
        Public Property BaseCharge() As Money
            Get
                Return Me.baseChargeField
            End Get
            Set
                Me.baseChargeField = Value
            End Set
        End Property
        
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = Value
            End Set
        End Property
        
        Public Property NetFreight() As Money
            Get
                Return Me.netFreightField
            End Get
            Set
                Me.netFreightField = Value
            End Set
        End Property
        
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = Value
            End Set
        End Property
        
        Public Property NetFedExCharge() As Money
            Get
                Return Me.netFedExChargeField
            End Get
            Set
                Me.netFedExChargeField = Value
            End Set
        End Property
        
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = Value
            End Set
        End Property
        
        Public Property NetCharge() As Money
            Get
                Return Me.netChargeField
            End Get
            Set
                Me.netChargeField = Value
            End Set
        End Property
        
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array property below is written as flat repeated elements under this package's
        ''' element. Renaming the element string breaks matching with the schema even if the
        ''' property name stays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Single optional child. Nothing omits it.
        ''' </summary>
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = Value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Partial Class CodReturnPackageDetail
        
        ''' <summary>
        ''' Collect-on-delivery return data for one package: the amount, an optional adjustment, and
        ''' label and barcode output.
        ''' </summary>
        Private collectionAmountField As Money
        
        Private adjustmentTypeField As CodAdjustmentType
        
        Private adjustmentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean cannot express "absent", so ElectronicSpecified carries that. Example:
        ''' Electronic = False with ElectronicSpecified = False sends nothing, while
        ''' ElectronicSpecified = True sends the element with false.
        ''' </summary>
        Private electronicField As Boolean
        
        Private electronicFieldSpecified As Boolean
        
        Private barcodesField As PackageBarcodes
        
        Private labelField As ShippingDocument
        
        Public Property CollectionAmount() As Money
            Get
                Return Me.collectionAmountField
            End Get
            Set
                Me.collectionAmountField = Value
            End Set
        End Property
        
        Public Property AdjustmentType() As CodAdjustmentType
            Get
                Return Me.adjustmentTypeField
            End Get
            Set
                Me.adjustmentTypeField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, AdjustmentType is not serialized, whatever value it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AdjustmentTypeSpecified() As Boolean
            Get
                Return Me.adjustmentTypeFieldSpecified
            End Get
            Set
                Me.adjustmentTypeFieldSpecified = Value
            End Set
        End Property
        
        Public Property Electronic() As Boolean
            Get
                Return Me.electronicField
            End Get
            Set
                Me.electronicField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for Electronic to be written at all, including a True value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ElectronicSpecified() As Boolean
            Get
                Return Me.electronicFieldSpecified
            End Get
            Set
                Me.electronicFieldSpecified = Value
            End Set
        End Property
        
        Public Property Barcodes() As PackageBarcodes
            Get
                Return Me.barcodesField
            End Get
            Set
                Me.barcodesField = Value
            End Set
        End Property
        
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = Value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CompletedHazardousPackageDetail
        
        ''' <summary>
        ''' Hazardous-goods result for one package. ReferenceId is a String and may be Nothing.
        ''' Every value-typed member has its own Specified flag.
        ''' </summary>
        Private referenceIdField As String
        
        Private accessibilityField As DangerousGoodsAccessibilityType
        
        Private accessibilityFieldSpecified As Boolean
        
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        Private regulationField As HazardousCommodityRegulationType
        
        Private regulationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal default is 0. With RadioactiveTransportIndexSpecified False, a 0 here is not
        ''' sent. To send an actual 0, set the flag True.
        ''' </summary>
        Private radioactiveTransportIndexField As Decimal
        
        Private radioactiveTransportIndexFieldSpecified As Boolean
        
        Private labelTypeField As RadioactiveLabelType
        
        Private labelTypeFieldSpecified As Boolean
        
        Private containersField() As ValidatedHazardousContainer
        
        Public Property ReferenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = Value
            End Set
        End Property
        
        Public Property Accessibility() As DangerousGoodsAccessibilityType
            Get
                Return Me.accessibilityField
            End Get
            Set
                Me.accessibilityField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' The Specified flags in this class are independent of each other. Setting one never sets
        ''' another.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AccessibilitySpecified() As Boolean
            Get
                Return Me.accessibilityFieldSpecified
            End Get
            Set
                Me.accessibilityFieldSpecified = Value
            End Set
        End Property
        
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: CargoAircraftOnly = True has no effect on output until this is also True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = Value
            End Set
        End Property
        
        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set
                Me.regulationField = Value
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
        
        Public Property RadioactiveTransportIndex() As Decimal
            Get
                Return Me.radioactiveTransportIndexField
            End Get
            Set
                Me.radioactiveTransportIndexField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RadioactiveTransportIndexSpecified() As Boolean
            Get
                Return Me.radioactiveTransportIndexFieldSpecified
            End Get
            Set
                Me.radioactiveTransportIndexFieldSpecified = Value
            End Set
        End Property
        
        Public Property LabelType() As RadioactiveLabelType
            Get
                Return Me.labelTypeField
            End Get
            Set
                Me.labelTypeField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelTypeSpecified() As Boolean
            Get
                Return Me.labelTypeFieldSpecified
            End Get
            Set
                Me.labelTypeFieldSpecified = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat repeated Containers elements. A Nothing array writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Containers")>  _
        Public Property Containers() As ValidatedHazardousContainer()
            Get
                Return Me.containersField
            End Get
            Set
                Me.containersField = Value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ValidatedHazardousContainer
        
        ''' <summary>
        ''' One container in a validated hazardous package. QValue is optional through
        ''' QValueSpecified. The commodities array may be Nothing.
        ''' </summary>
        Private qValueField As Decimal
        
        Private qValueFieldSpecified As Boolean
        
        Private hazardousCommoditiesField() As ValidatedHazardousCommodityContent
        
        Public Property QValue() As Decimal
            Get
                Return Me.qValueField
            End Get
            Set
                Me.qValueField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' False means QValue was not in the reply. Treat QValue as absent rather than as 0 in that
        ''' case.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QValueSpecified() As Boolean
            Get
                Return Me.qValueFieldSpecified
            End Get
            Set
                Me.qValueFieldSpecified = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("HazardousCommodities")>  _
        Public Property HazardousCommodities() As ValidatedHazardousCommodityContent()
            Get
                Return Me.hazardousCommoditiesField
            End Get
            Set
                Me.hazardousCommoditiesField = Value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ValidatedHazardousCommodityContent
        
        ''' <summary>
        ''' One validated commodity entry. Only MassPoints is a value type. The other members use
        ''' Nothing for absence.
        ''' </summary>
        Private descriptionField As ValidatedHazardousCommodityDescription
        
        Private quantityField As HazardousCommodityQuantityDetail
        
        Private massPointsField As Decimal
        
        Private massPointsFieldSpecified As Boolean
        
        Private optionsField As HazardousCommodityOptionDetail
        
        Private netExplosiveDetailField As NetExplosiveDetail
        
        Public Property Description() As ValidatedHazardousCommodityDescription
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property
        
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = Value
            End Set
        End Property
        
        Public Property MassPoints() As Decimal
            Get
                Return Me.massPointsField
            End Get
            Set
                Me.massPointsField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' MassPoints is written, and counts as received, only while this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MassPointsSpecified() As Boolean
            Get
                Return Me.massPointsFieldSpecified
            End Get
            Set
                Me.massPointsFieldSpecified = Value
            End Set
        End Property
        
        Public Property Options() As HazardousCommodityOptionDetail
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = Value
            End Set
        End Property
        
        Public Property NetExplosiveDetail() As NetExplosiveDetail
            Get
                Return Me.netExplosiveDetailField
            End Get
            Set
                Me.netExplosiveDetailField = Value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ValidatedHazardousCommodityDescription
        
        ''' <summary>
        ''' Validated commodity description. Nearly all members are free strings passed through
        ''' unchanged. Only PackingGroup has a Specified flag.
        ''' </summary>
        Private idField As String
        
        Private sequenceNumberField As String
        
        Private packingGroupField As HazardousCommodityPackingGroupType
        
        Private packingGroupFieldSpecified As Boolean
        
        Private packingInstructionsField As String
        
        Private properShippingNameField As String
        
        Private properShippingNameAndDescriptionField As String
        
        Private technicalNameField As String
        
        Private hazardClassField As String
        
        Private subsidiaryClassesField() As String
        
        Private symbolsField As String
        
        Private tunnelRestrictionCodeField As String
        
        Private specialProvisionsField As String
        
        Private attributesField() As HazardousCommodityAttributeType
        
        Private authorizationField As String
        
        Private labelTextField As String
        
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as String because XmlSerializer maps XSD integer types to String. The value must
        ''' be decimal digits with no sign to fit nonNegativeInteger. Example: "3" fits, "-1" and
        ''' "3.0" do not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = Value
            End Set
        End Property
        
        Public Property PackingGroup() As HazardousCommodityPackingGroupType
            Get
                Return Me.packingGroupField
            End Get
            Set
                Me.packingGroupField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Governs whether PackingGroup is written. An unset PackingGroup still holds its zero
        ''' member.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingGroupSpecified() As Boolean
            Get
                Return Me.packingGroupFieldSpecified
            End Get
            Set
                Me.packingGroupFieldSpecified = Value
            End Set
        End Property
        
        Public Property PackingInstructions() As String
            Get
                Return Me.packingInstructionsField
            End Get
            Set
                Me.packingInstructionsField = Value
            End Set
        End Property
        
        Public Property ProperShippingName() As String
            Get
                Return Me.properShippingNameField
            End Get
            Set
                Me.properShippingNameField = Value
            End Set
        End Property
        
        Public Property ProperShippingNameAndDescription() As String
            Get
                Return Me.properShippingNameAndDescriptionField
            End Get
            Set
                Me.properShippingNameAndDescriptionField = Value
            End Set
        End Property
        
        Public Property TechnicalName() As String
            Get
                Return Me.technicalNameField
            End Get
            Set
                Me.technicalNameField = Value
            End Set
        End Property
        
        Public Property HazardClass() As String
            Get
                Return Me.hazardClassField
            End Get
            Set
                Me.hazardClassField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array item becomes its own SubsidiaryClasses element. Order in the array is the
        ''' order written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SubsidiaryClasses")>  _
        Public Property SubsidiaryClasses() As String()
            Get
                Return Me.subsidiaryClassesField
            End Get
            Set
                Me.subsidiaryClassesField = Value
            End Set
        End Property
        
        Public Property Symbols() As String
            Get
                Return Me.symbolsField
            End Get
            Set
                Me.symbolsField = Value
            End Set
        End Property
        
        Public Property TunnelRestrictionCode() As String
            Get
                Return Me.tunnelRestrictionCodeField
            End Get
            Set
                Me.tunnelRestrictionCodeField = Value
            End Set
        End Property
        
        Public Property SpecialProvisions() As String
            Get
                Return Me.specialProvisionsField
            End Get
            Set
                Me.specialProvisionsField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as an element holding the enum member name. A value outside the
        ''' declared members cannot be serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Attributes")>  _
        Public Property Attributes() As HazardousCommodityAttributeType()
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = Value
            End Set
        End Property
        
        Public Property Authorization() As String
            Get
                Return Me.authorizationField
            End Get
            Set
                Me.authorizationField = Value
            End Set
        End Property
        
        Public Property LabelText() As String
            Get
                Return Me.labelTextField
            End Get
            Set
                Me.labelTextField = Value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ProcessShipmentRequest
        
        ''' <summary>
        ''' Top-level request for processing a shipment. Every member is a reference type, so any
        ''' left Nothing is simply omitted from the request. No member is checked here.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private requestedShipmentField As RequestedShipment
        
        ''' <summary>
        ''' Keep these properties in this order. XmlSerializer writes elements in member order, and
        ''' the schema sequence expects this order.
        ''' </summary>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = Value
            End Set
        End Property
        
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = Value
            End Set
        End Property
        
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = Value
            End Set
        End Property
        
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = Value
            End Set
        End Property
        
        Public Property RequestedShipment() As RequestedShipment
            Get
                Return Me.requestedShipmentField
            End Get
            Set
                Me.requestedShipmentField = Value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ProcessTagReply
        
        ''' <summary>
        ''' Reply to a tag request. The outcome is in HighestSeverity and Notifications, not in any
        ''' exception.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        ''' <summary>
        ''' There is no Specified flag, so this is always written, and a reply without the element
        ''' leaves it at the enum's zero member.
        ''' </summary>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' May be Nothing when the reply carries no notifications.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = Value
            End Set
        End Property
        
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = Value
            End Set
        End Property
        
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = Value
            End Set
        End Property
        
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = Value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class processTagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results from the asynchronous call. The reply object sits at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds these arguments. The array is stored by
        ''' reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result on a failed or cancelled call throws instead of returning a value. Check
        ''' Error and Cancelled first to avoid an exception in the handler.
        ''' </summary>
        Public ReadOnly Property Result() As ProcessTagReply
            Get
                ' This must run before the array is read. On error or cancellation, results may
                ' not hold a reply, and indexing it would fail with a less useful exception.
                Me.RaiseExceptionIfNecessary
                ' If index 0 holds a different type, this throws InvalidCastException.
                Return CType(Me.results(0),ProcessTagReply)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class processShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same pattern as processTagCompletedEventArgs, typed as ProcessShipmentReply.
        ''' </summary>
        Public ReadOnly Property Result() As ProcessShipmentReply
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProcessShipmentReply)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class deleteTagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' deleteTag, deleteShipment and validateShipment all deliver ShipmentReply, with the same
        ''' throw-first rule on Result.
        ''' </summary>
        Public ReadOnly Property Result() As ShipmentReply
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ShipmentReply)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class deleteShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShipmentReply
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ShipmentReply)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class validateShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShipmentReply
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ShipmentReply)
            End Get
        End Property
    End Class
End Namespace
