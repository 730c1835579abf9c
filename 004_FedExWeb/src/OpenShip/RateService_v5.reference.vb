' Defines the XML data shapes for per-package special services, cash-on-delivery terms and
' dangerous-goods declarations, along with a content record and the reply to a package-deletion
' call. Each class is a plain holder: private fields behind pass-through properties, with no
' validation or other logic, so XmlSerializer decides the XML entirely from the attributes. Data
' nests downward from PackageSpecialServicesRequested into CodDetail and DangerousGoodsDetail.
' From there it runs through DangerousGoodsContainer and HazardousCommodityContent to
' HazardousCommodityDescription and the radioactive details. Value-type members carry a Boolean
' Specified flag that alone decides whether their element is written, except the reply's
' HighestSeverity; null references and null arrays are simply left out. Option Strict Off lets
' implicit narrowing conversions and late binding compile anywhere in the file.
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
    ''' Gathers the optional services requested for one package. Every member is a reference type or
    ''' an array, so this class needs no Specified flags: any member left as Nothing produces no
    ''' element on output. DebuggerStepThrough makes the debugger step over these accessors, and
    ''' Serializable also permits runtime serialization of instances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PackageSpecialServicesRequested
        
        ''' <summary>
        ''' Holds the chosen service codes. Because the property carries
        ''' XmlElement("SpecialServiceTypes"), the array is flattened: a two-entry array is written
        ''' as two sibling SpecialServiceTypes elements with no wrapping element around them.
        ''' Nothing in this class ties these codes to the detail objects below; the setters store
        ''' whatever they are given.
        ''' </summary>
        Private specialServiceTypesField() As PackageSpecialServiceType
        
        ''' <summary>
        ''' Cash-on-delivery terms; while this stays Nothing, no CodDetail element is produced.
        ''' </summary>
        Private codDetailField As CodDetail
        
        ''' <summary>
        ''' Root of the whole dangerous-goods tree; containers, commodities and radioactivity data
        ''' are all reached through this one reference.
        ''' </summary>
        Private dangerousGoodsDetailField As DangerousGoodsDetail
        
        ''' <summary>
        ''' Kept as a Weight object rather than a bare number; Nothing means the element is omitted.
        ''' </summary>
        Private dryIceWeightField As Weight
        
        Private signatureOptionDetailField As SignatureOptionDetail
        
        ''' <summary>
        ''' Stored as String because the property is tagged with DataType nonNegativeInteger. A
        ''' caller writes digits such as "4", and the setter accepts any text without checking range
        ''' or format.
        ''' </summary>
        Private pieceCountVerificationBoxCountField As String
        
        Private priorityAlertDetailField As PriorityAlertDetail
        
        Private alcoholDetailField As AlcoholDetail
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As PackageSpecialServiceType()
            Get
                ' Returns the stored array itself, not a copy, so changing an entry through this
                ' getter changes what this object will serialize.
                Return Me.specialServiceTypesField
            End Get
            Set
                ' Only the reference is stored, so the caller's array stays shared, and later
                ' edits to it by the caller show up in the request.
                Me.specialServiceTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodDetail() As CodDetail
            Get
                ' Starts as Nothing, so code that writes through it, for example
                ' CodDetail.RemitToName, must first assign a new CodDetail or the chained access
                ' throws NullReferenceException.
                Return Me.codDetailField
            End Get
            Set
                Me.codDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DangerousGoodsDetail() As DangerousGoodsDetail
            Get
                ' Also starts as Nothing; assign a DangerousGoodsDetail before filling Containers
                ' or Signatory through this property.
                Return Me.dangerousGoodsDetailField
            End Get
            Set
                Me.dangerousGoodsDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DryIceWeight() As Weight
            Get
                Return Me.dryIceWeightField
            End Get
            Set
                ' Assigning Nothing here removes the dry ice element from the next serialization.
                Me.dryIceWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureOptionDetail() As SignatureOptionDetail
            Get
                Return Me.signatureOptionDetailField
            End Get
            Set
                Me.signatureOptionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PieceCountVerificationBoxCount() As String
            Get
                ' Returns the text exactly as stored; no conversion to a number happens here, so
                ' numeric comparisons need an explicit parse by the caller.
                Return Me.pieceCountVerificationBoxCountField
            End Get
            Set
                ' An empty or negative string is stored as is; only the serializer's handling of
                ' the nonNegativeInteger type applies later.
                Me.pieceCountVerificationBoxCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriorityAlertDetail() As PriorityAlertDetail
            Get
                ' Same pattern as the other details: a non-Nothing reference writes the element,
                ' Nothing omits it.
                Return Me.priorityAlertDetailField
            End Get
            Set
                Me.priorityAlertDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AlcoholDetail() As AlcoholDetail
            Get
                ' AlcoholDetail holds only an enum and its flag, so a non-Nothing object with
                ' RecipientTypeSpecified False still writes an element with no recipient type
                ' inside.
                Return Me.alcoholDetailField
            End Get
            Set
                Me.alcoholDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class CodDetail
        
        ''' <summary>
        ''' Amount to collect, as a Money object; Nothing omits it.
        ''' </summary>
        Private codCollectionAmountField As Money
        
        ''' <summary>
        ''' Nested options object whose three enum members each have their own Specified flag, so
        ''' setting this reference alone can still produce an empty element.
        ''' </summary>
        Private addTransportationChargesDetailField As CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' An enum is a value type and can never be Nothing, so this always holds a value, by
        ''' default numeric zero, whether or not the caller chose one.
        ''' </summary>
        Private collectionTypeField As CodCollectionType
        
        ''' <summary>
        ''' Presence flag for collectionTypeField. XmlSerializer writes the CollectionType element
        ''' only while this is True, and sets it to True when reading a document that contains the
        ''' element; it is the only way to tell "not sent" from the default enum value.
        ''' </summary>
        Private collectionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Party reference; Nothing omits the element.
        ''' </summary>
        Private codRecipientField As Party
        
        Private financialInstitutionContactAndAddressField As ContactAndAddress
        
        ''' <summary>
        ''' A plain string; Nothing omits the element, while an empty string still writes an empty
        ''' element.
        ''' </summary>
        Private remitToNameField As String
        
        ''' <summary>
        ''' Second enum with its own flag, independent of CollectionType: setting only
        ''' ReferenceIndicatorSpecified True writes ReferenceIndicator and leaves CollectionType
        ''' out.
        ''' </summary>
        Private referenceIndicatorField As CodReturnReferenceIndicatorType
        
        Private referenceIndicatorFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property CodCollectionAmount() As Money
            Get
                Return Me.codCollectionAmountField
            End Get
            Set
                Me.codCollectionAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddTransportationChargesDetail() As CodAddTransportationChargesDetail
            Get
                Return Me.addTransportationChargesDetailField
            End Get
            Set
                Me.addTransportationChargesDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CollectionType() As CodCollectionType
            Get
                ' Returns the stored enum even when CollectionTypeSpecified is False, so code
                ' reading a parsed reply should check the flag before trusting this value.
                Return Me.collectionTypeField
            End Get
            Set
                ' Assigning here does not raise the flag: a caller who sets CollectionType and
                ' leaves CollectionTypeSpecified False gets no CollectionType element in the XML.
                Me.collectionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CollectionTypeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; it only steers whether
                ' CollectionType is written.
                Return Me.collectionTypeFieldSpecified
            End Get
            Set
                ' Setting True without ever assigning CollectionType sends the zero-valued default
                ' enum.
                Me.collectionTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodRecipient() As Party
            Get
                Return Me.codRecipientField
            End Get
            Set
                Me.codRecipientField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FinancialInstitutionContactAndAddress() As ContactAndAddress
            Get
                Return Me.financialInstitutionContactAndAddressField
            End Get
            Set
                Me.financialInstitutionContactAndAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RemitToName() As String
            Get
                Return Me.remitToNameField
            End Get
            Set
                Me.remitToNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferenceIndicator() As CodReturnReferenceIndicatorType
            Get
                Return Me.referenceIndicatorField
            End Get
            Set
                ' As with CollectionType, pair this assignment with ReferenceIndicatorSpecified =
                ' True or the value is dropped.
                Me.referenceIndicatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceIndicatorSpecified() As Boolean
            Get
                Return Me.referenceIndicatorFieldSpecified
            End Get
            Set
                ' Clearing this to False is how a caller withdraws ReferenceIndicator from a
                ' reused object without resetting the enum.
                Me.referenceIndicatorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' All three members here follow the enum-plus-flag pattern. For example,
        ''' RateTypeBasisSpecified True with the other two flags False writes just one RateTypeBasis
        ''' element.
        ''' </summary>
        Private rateTypeBasisField As RateTypeBasisType
        
        ''' <summary>
        ''' Controls whether RateTypeBasis is serialized; defaults to False, so a freshly created
        ''' object writes none of its three enums.
        ''' </summary>
        Private rateTypeBasisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Charge basis enum, paired with chargeBasisFieldSpecified below.
        ''' </summary>
        Private chargeBasisField As CodAddTransportationChargeBasisType
        
        Private chargeBasisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Third enum, paired with chargeBasisLevelFieldSpecified; the three flags never depend on
        ''' each other.
        ''' </summary>
        Private chargeBasisLevelField As ChargeBasisLevelType
        
        Private chargeBasisLevelFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set
                ' Setting the enum leaves RateTypeBasisSpecified untouched.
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
        
        '''<remarks/>
        Public Property ChargeBasis() As CodAddTransportationChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set
                ' Set ChargeBasisSpecified as well, or this value is not sent.
                Me.chargeBasisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisSpecified() As Boolean
            Get
                Return Me.chargeBasisFieldSpecified
            End Get
            Set
                ' True after deserializing a document that contained ChargeBasis, False when the
                ' element was absent.
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChargeBasisLevel() As ChargeBasisLevelType
            Get
                Return Me.chargeBasisLevelField
            End Get
            Set
                ' Requires ChargeBasisLevelSpecified = True to reach the XML.
                Me.chargeBasisLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisLevelSpecified() As Boolean
            Get
                Return Me.chargeBasisLevelFieldSpecified
            End Get
            Set
                ' Independent of the other two flags in this class.
                Me.chargeBasisLevelFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class DangerousGoodsDetail
        
        ''' <summary>
        ''' Regulation enum, sent only when regulationFieldSpecified is True.
        ''' </summary>
        Private regulationField As HazardousCommodityRegulationType
        
        Private regulationFieldSpecified As Boolean
        
        ''' <summary>
        ''' Accessibility enum, paired with accessibilityFieldSpecified.
        ''' </summary>
        Private accessibilityField As DangerousGoodsAccessibilityType
        
        Private accessibilityFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean cannot express "not stated" on its own, hence the flag that follows.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        ''' <summary>
        ''' Gives three outcomes: flag False writes nothing; flag True with cargoAircraftOnlyField
        ''' False writes an explicit false; flag True with True writes true.
        ''' </summary>
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum array flattened by XmlElement("Options") into repeated Options elements; it has no
        ''' Specified flag because a null array already means "absent".
        ''' </summary>
        Private optionsField() As HazardousCommodityOptionType
        
        ''' <summary>
        ''' Packing option enum, paired with packingOptionFieldSpecified.
        ''' </summary>
        Private packingOptionField As DangerousGoodsPackingOptionType
        
        Private packingOptionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text; no format is enforced by this class.
        ''' </summary>
        Private referenceIdField As String
        
        ''' <summary>
        ''' Flattened into one Containers element per DangerousGoodsContainer; each entry carries
        ''' its own list of commodities.
        ''' </summary>
        Private containersField() As DangerousGoodsContainer
        
        ''' <summary>
        ''' Packaging count and units, held as a HazardousCommodityPackagingDetail.
        ''' </summary>
        Private packagingField As HazardousCommodityPackagingDetail
        
        ''' <summary>
        ''' Signatory data; Nothing omits the element.
        ''' </summary>
        Private signatoryField As DangerousGoodsSignatory
        
        ''' <summary>
        ''' Held as plain text, so any formatting of the number is up to the caller.
        ''' </summary>
        Private emergencyContactNumberField As String
        
        Private offerorField As String
        
        ''' <summary>
        ''' Contact reference; Nothing omits it.
        ''' </summary>
        Private infectiousSubstanceResponsibleContactField As Contact
        
        Private additionalHandlingField As String
        
        ''' <summary>
        ''' Radioactivity readings; this reference is separate from any RadionuclideDetail inside
        ''' the commodities.
        ''' </summary>
        Private radioactivityDetailField As RadioactivityDetail
        
        '''<remarks/>
        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set
                ' Value is dropped unless RegulationSpecified is also True.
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
        Public Property Accessibility() As DangerousGoodsAccessibilityType
            Get
                Return Me.accessibilityField
            End Get
            Set
                ' Value is dropped unless AccessibilitySpecified is also True.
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
                ' Returns False both when false was requested and when nothing was ever set; only
                ' CargoAircraftOnlySpecified distinguishes the two.
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                ' Setting False still needs CargoAircraftOnlySpecified = True if an explicit false
                ' must be sent.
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
        <System.Xml.Serialization.XmlElementAttribute("Options")>  _
        Public Property Options() As HazardousCommodityOptionType()
            Get
                Return Me.optionsField
            End Get
            Set
                ' Replacing the array replaces the whole list; there is no merge with earlier
                ' options.
                Me.optionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackingOption() As DangerousGoodsPackingOptionType
            Get
                Return Me.packingOptionField
            End Get
            Set
                ' Dropped unless PackingOptionSpecified is True.
                Me.packingOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingOptionSpecified() As Boolean
            Get
                Return Me.packingOptionFieldSpecified
            End Get
            Set
                Me.packingOptionFieldSpecified = value
            End Set
        End Property
        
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
        <System.Xml.Serialization.XmlElementAttribute("Containers")>  _
        Public Property Containers() As DangerousGoodsContainer()
            Get
                Return Me.containersField
            End Get
            Set
                ' Stores the caller's array by reference, so containers added to it later are
                ' serialized too.
                Me.containersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Packaging() As HazardousCommodityPackagingDetail
            Get
                Return Me.packagingField
            End Get
            Set
                Me.packagingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Signatory() As DangerousGoodsSignatory
            Get
                Return Me.signatoryField
            End Get
            Set
                Me.signatoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmergencyContactNumber() As String
            Get
                Return Me.emergencyContactNumberField
            End Get
            Set
                Me.emergencyContactNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Offeror() As String
            Get
                Return Me.offerorField
            End Get
            Set
                Me.offerorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InfectiousSubstanceResponsibleContact() As Contact
            Get
                Return Me.infectiousSubstanceResponsibleContactField
            End Get
            Set
                Me.infectiousSubstanceResponsibleContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdditionalHandling() As String
            Get
                Return Me.additionalHandlingField
            End Get
            Set
                Me.additionalHandlingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RadioactivityDetail() As RadioactivityDetail
            Get
                Return Me.radioactivityDetailField
            End Get
            Set
                Me.radioactivityDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class DangerousGoodsContainer
        
        ''' <summary>
        ''' Packing type enum, paired with packingTypeFieldSpecified.
        ''' </summary>
        Private packingTypeField As HazardousContainerPackingType
        
        ''' <summary>
        ''' Only while this is True does PackingType appear in the XML.
        ''' </summary>
        Private packingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Container type kept as free text, not an enum.
        ''' </summary>
        Private containerTypeField As String
        
        ''' <summary>
        ''' Radioactive container class enum, paired with radioactiveContainerClassFieldSpecified.
        ''' </summary>
        Private radioactiveContainerClassField As RadioactiveContainerClassType
        
        Private radioactiveContainerClassFieldSpecified As Boolean
        
        ''' <summary>
        ''' Count held as String because of the nonNegativeInteger DataType; a caller writes digits
        ''' such as "2".
        ''' </summary>
        Private numberOfContainersField As String
        
        ''' <summary>
        ''' Flattened into repeated HazardousCommodities elements, one per
        ''' HazardousCommodityContent.
        ''' </summary>
        Private hazardousCommoditiesField() As HazardousCommodityContent
        
        '''<remarks/>
        Public Property PackingType() As HazardousContainerPackingType
            Get
                Return Me.packingTypeField
            End Get
            Set
                ' Requires PackingTypeSpecified = True to be sent.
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
                ' Requires RadioactiveContainerClassSpecified = True to be sent.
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
                ' Stored without any numeric check.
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
                ' Nothing writes no HazardousCommodities elements for this container.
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
    Public Class HazardousCommodityContent
        
        ''' <summary>
        ''' Identifies the commodity; details such as hazard class and shipping name live in
        ''' HazardousCommodityDescription.
        ''' </summary>
        Private descriptionField As HazardousCommodityDescription
        
        ''' <summary>
        ''' Quantity of this commodity; the same type is used per inner receptacle.
        ''' </summary>
        Private quantityField As HazardousCommodityQuantityDetail
        
        ''' <summary>
        ''' Flattened into repeated InnerReceptacles elements, each wrapping only a quantity.
        ''' </summary>
        Private innerReceptaclesField() As HazardousCommodityInnerReceptacleDetail
        
        ''' <summary>
        ''' A single options object here, unlike DangerousGoodsDetail.Options, which is an array of
        ''' enum values.
        ''' </summary>
        Private optionsField As HazardousCommodityOptionDetail
        
        ''' <summary>
        ''' Radionuclide data for this commodity; Nothing omits it.
        ''' </summary>
        Private radionuclideDetailField As RadionuclideDetail
        
        ''' <summary>
        ''' Net explosive data; Nothing omits it.
        ''' </summary>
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class HazardousCommodityDescription
        
        ''' <summary>
        ''' Identifier held as free text.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Held as String under the nonNegativeInteger DataType; the setter does not check it.
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' Packing group enum, paired with packingGroupFieldSpecified.
        ''' </summary>
        Private packingGroupField As HazardousCommodityPackingGroupType
        
        Private packingGroupFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested packing details, with their own CargoAircraftOnly flag separate from
        ''' DangerousGoodsDetail.CargoAircraftOnly.
        ''' </summary>
        Private packingDetailsField As HazardousCommodityPackingDetail
        
        ''' <summary>
        ''' Boolean with a Specified flag, so "false" and "not stated" can be told apart.
        ''' </summary>
        Private reportableQuantityField As Boolean
        
        Private reportableQuantityFieldSpecified As Boolean
        
        Private properShippingNameField As String
        
        Private technicalNameField As String
        
        ''' <summary>
        ''' Decimal defaults to 0, and with percentageFieldSpecified False nothing is written, so a
        ''' true 0 is sent only when the flag is True.
        ''' </summary>
        Private percentageField As Decimal
        
        Private percentageFieldSpecified As Boolean
        
        Private hazardClassField As String
        
        ''' <summary>
        ''' String array flattened into repeated SubsidiaryClasses elements.
        ''' </summary>
        Private subsidiaryClassesField() As String
        
        Private labelTextField As String
        
        ''' <summary>
        ''' Enum array flattened into repeated ProcessingOptions elements; no flag is needed since a
        ''' null array is simply omitted.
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
                ' Dropped unless PackingGroupSpecified is True.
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
                ' Pair with ReportableQuantitySpecified = True, otherwise the value is not sent.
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
                ' Set PercentageSpecified to True as well, or the percentage is silently omitted.
                Me.percentageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentageSpecified() As Boolean
            Get
                ' After deserialization, False means the document had no Percentage element and
                ' Percentage reads 0.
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class HazardousCommodityPackingDetail
        
        ''' <summary>
        ''' Same name as DangerousGoodsDetail.CargoAircraftOnly but a separate field; neither value
        ''' is copied into the other.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        ''' <summary>
        ''' Presence flag for cargoAircraftOnlyField, same three-way behavior as the one in
        ''' DangerousGoodsDetail.
        ''' </summary>
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Packing instructions as free text.
        ''' </summary>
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class HazardousCommodityInnerReceptacleDetail
        
        ''' <summary>
        ''' The only member: this class exists to wrap one quantity per receptacle inside the
        ''' flattened InnerReceptacles list.
        ''' </summary>
        Private quantityField As HazardousCommodityQuantityDetail
        
        '''<remarks/>
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                ' Nothing here yields an empty InnerReceptacles element when the wrapper itself is
                ' present.
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class RadionuclideDetail
        
        ''' <summary>
        ''' Radionuclide name as free text.
        ''' </summary>
        Private radionuclideField As String
        
        ''' <summary>
        ''' Activity amount and unit, each with its own flag inside RadionuclideActivity.
        ''' </summary>
        Private activityField As RadionuclideActivity
        
        ''' <summary>
        ''' Boolean paired with exceptedPackagingIsReportableQuantityFieldSpecified.
        ''' </summary>
        Private exceptedPackagingIsReportableQuantityField As Boolean
        
        Private exceptedPackagingIsReportableQuantityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Physical form enum, paired with physicalFormFieldSpecified.
        ''' </summary>
        Private physicalFormField As PhysicalFormType
        
        Private physicalFormFieldSpecified As Boolean
        
        ''' <summary>
        ''' Chemical form as free text.
        ''' </summary>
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
                ' Sent only when ExceptedPackagingIsReportableQuantitySpecified is True.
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
                ' Sent only when PhysicalFormSpecified is True.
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class RadionuclideActivity
        
        ''' <summary>
        ''' Decimal amount whose unit comes from unitOfMeasureField; the two have separate flags, so
        ''' a value can be sent without a unit.
        ''' </summary>
        Private valueField As Decimal
        
        ''' <summary>
        ''' Without this flag set True, Value is omitted even when nonzero.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unit enum, paired with unitOfMeasureFieldSpecified.
        ''' </summary>
        Private unitOfMeasureField As RadioactivityUnitOfMeasure
        
        Private unitOfMeasureFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value is the implicit Set parameter, not the Value property;
                ' VB names ignore case, so renaming either one needs care.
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
                ' Sent only when UnitOfMeasureSpecified is True.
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class HazardousCommodityPackagingDetail
        
        ''' <summary>
        ''' Count held as String under the nonNegativeInteger DataType.
        ''' </summary>
        Private countField As String
        
        ''' <summary>
        ''' Units as free text, not an enum.
        ''' </summary>
        Private unitsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                ' Stored without a numeric check; formatting is up to the caller.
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class DangerousGoodsSignatory
        
        ''' <summary>
        ''' All three members are plain strings with no flags; each is omitted when Nothing.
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class RadioactivityDetail
        
        ''' <summary>
        ''' Decimal paired with transportIndexFieldSpecified; default 0 is sent only when that flag
        ''' is True.
        ''' </summary>
        Private transportIndexField As Decimal
        
        Private transportIndexFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal paired with surfaceReadingFieldSpecified.
        ''' </summary>
        Private surfaceReadingField As Decimal
        
        Private surfaceReadingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Decimal paired with criticalitySafetyIndexFieldSpecified.
        ''' </summary>
        Private criticalitySafetyIndexField As Decimal
        
        Private criticalitySafetyIndexFieldSpecified As Boolean
        
        ''' <summary>
        ''' Dimensions reference; Nothing omits it.
        ''' </summary>
        Private dimensionsField As Dimensions
        
        '''<remarks/>
        Public Property TransportIndex() As Decimal
            Get
                Return Me.transportIndexField
            End Get
            Set
                ' Requires TransportIndexSpecified = True to be sent.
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
                ' Requires SurfaceReadingSpecified = True to be sent.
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
                ' Requires CriticalitySafetyIndexSpecified = True to be sent.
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
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class SignatureOptionDetail
        
        ''' <summary>
        ''' Signature option enum, paired with optionTypeFieldSpecified.
        ''' </summary>
        Private optionTypeField As SignatureOptionType
        
        ''' <summary>
        ''' With this False the option type is omitted, though SignatureReleaseNumber can still be
        ''' sent.
        ''' </summary>
        Private optionTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Release number as free text.
        ''' </summary>
        Private signatureReleaseNumberField As String
        
        '''<remarks/>
        Public Property OptionType() As SignatureOptionType
            Get
                Return Me.optionTypeField
            End Get
            Set
                ' Set OptionTypeSpecified = True as well, or the option is not sent.
                Me.optionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OptionTypeSpecified() As Boolean
            Get
                Return Me.optionTypeFieldSpecified
            End Get
            Set
                Me.optionTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureReleaseNumber() As String
            Get
                Return Me.signatureReleaseNumberField
            End Get
            Set
                Me.signatureReleaseNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class AlcoholDetail
        
        ''' <summary>
        ''' The class's only data: an enum whose flag follows.
        ''' </summary>
        Private recipientTypeField As AlcoholRecipientType
        
        ''' <summary>
        ''' Controls whether RecipientType is written; defaults to False.
        ''' </summary>
        Private recipientTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RecipientType() As AlcoholRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set
                ' Assigning the enum does not set RecipientTypeSpecified.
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
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class ContentRecord
        
        ''' <summary>
        ''' Part number as free text.
        ''' </summary>
        Private partNumberField As String
        
        ''' <summary>
        ''' Item number as free text.
        ''' </summary>
        Private itemNumberField As String
        
        ''' <summary>
        ''' Quantity held as String under the nonNegativeInteger DataType.
        ''' </summary>
        Private receivedQuantityField As String
        
        ''' <summary>
        ''' Description as free text.
        ''' </summary>
        Private descriptionField As String
        
        '''<remarks/>
        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemNumber() As String
            Get
                Return Me.itemNumberField
            End Get
            Set
                Me.itemNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ReceivedQuantity() As String
            Get
                Return Me.receivedQuantityField
            End Get
            Set
                ' Stored without a numeric check.
                Me.receivedQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Class DeletePackagesFromOpenShipmentReply
        
        ''' <summary>
        ''' Has no Specified flag, unlike the other enums in this file, so it is always written on
        ''' output, and reads as the zero default when the element is absent.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Flattened into repeated Notifications elements; when a reply contains none, this can be
        ''' Nothing, so guard before iterating.
        ''' </summary>
        Private notificationsField() As Notification
        
        ''' <summary>
        ''' Transaction data for the call; Nothing when absent from the reply.
        ''' </summary>
        Private transactionDetailField As TransactionDetail
        
        ''' <summary>
        ''' Version identifier object.
        ''' </summary>
        Private versionField As VersionId
        
        ''' <summary>
        ''' Shipment detail returned with the reply; may be Nothing, so check before reading its
        ''' members.
        ''' </summary>
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                ' Check this alongside Notifications when judging the outcome, since the enum
                ' always carries some value even if the reply omitted it.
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
                ' Returns the stored array reference directly.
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
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
    End Class
    
End Namespace
