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
    ''' XmlSerializer matches elements by both name and namespace. If this namespace string changes,
    ''' incoming elements of this type no longer match; they are skipped and the properties keep
    ''' their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class FreightBaseCharge
        
        Private freightClassField As FreightClassType
        
        ''' <summary>
        ''' FreightClass is an enum and can never be Nothing, so this flag is the only way to tell
        ''' "absent" apart from the enum's zero member. XmlIgnore on its property keeps the flag
        ''' itself out of the XML.
        ''' </summary>
        Private freightClassFieldSpecified As Boolean
        
        Private ratedAsClassField As FreightClassType
        
        Private ratedAsClassFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String left as Nothing is left out of the XML. An empty string is written as an empty
        ''' element, and an empty element reads back as an empty string, not Nothing.
        ''' </summary>
        Private nmfcCodeField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Weight and Money are reference types, so no Specified flag is needed. Nothing writes no
        ''' element, and a missing element leaves the property at Nothing.
        ''' </summary>
        Private weightField As Weight
        
        Private chargeRateField As Money
        
        Private chargeBasisField As FreightChargeBasisType
        
        ''' <summary>
        ''' This flag works the same way as FreightClassSpecified and RatedAsClassSpecified. Each of
        ''' the three flags governs only its own element.
        ''' </summary>
        Private chargeBasisFieldSpecified As Boolean
        
        Private extendedAmountField As Money
        
        '''<remarks/>
        Public Property FreightClass() As FreightClassType
            Get
                ' If the text of an enum element matches no member of its enum, XmlSerializer
                ' fails the whole read with an InvalidOperationException. Every value that can
                ' arrive must therefore exist in the enum.
                Return Me.freightClassField
            End Get
            Set
                ' This setter never touches FreightClassSpecified. XmlSerializer writes the
                ' FreightClass element only when that flag is True, so assigning a class without
                ' also setting the flag sends no FreightClass at all.
                Me.freightClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightClassSpecified() As Boolean
            Get
                ' When reading, XmlSerializer sets this flag to True only if a FreightClass
                ' element was present. If it is False, FreightClass holds the enum's zero member
                ' and not anything the service sent.
                Return Me.freightClassFieldSpecified
            End Get
            Set
                Me.freightClassFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RatedAsClass() As FreightClassType
            Get
                Return Me.ratedAsClassField
            End Get
            Set
                Me.ratedAsClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedAsClassSpecified() As Boolean
            Get
                Return Me.ratedAsClassFieldSpecified
            End Get
            Set
                Me.ratedAsClassFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NmfcCode() As String
            Get
                Return Me.nmfcCodeField
            End Get
            Set
                Me.nmfcCodeField = value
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
        Public Property ChargeRate() As Money
            Get
                Return Me.chargeRateField
            End Get
            Set
                Me.chargeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ChargeBasis() As FreightChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set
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
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExtendedAmount() As Money
            Get
                Return Me.extendedAmountField
            End Get
            Set
                Me.extendedAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class FreightRateNotation
        
        ''' <summary>
        ''' Both members are strings. Nothing omits the element, while an empty string writes an
        ''' empty one.
        ''' </summary>
        Private codeField As String
        
        Private descriptionField As String
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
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
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class RateDiscount
        
        Private rateDiscountTypeField As RateDiscountType
        
        ''' <summary>
        ''' The discount type is an enum and needs its flag. Amount and Description are references
        ''' and are omitted simply by leaving them Nothing.
        ''' </summary>
        Private rateDiscountTypeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        ''' <summary>
        ''' Percent is a Decimal, so zero is a real value here. Only PercentSpecified decides
        ''' whether it is sent. With Percent 0 and PercentSpecified False, no Percent element is
        ''' written; with the flag True, the element is written with the value 0.
        ''' </summary>
        Private percentField As Decimal
        
        Private percentFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RateDiscountType() As RateDiscountType
            Get
                Return Me.rateDiscountTypeField
            End Get
            Set
                Me.rateDiscountTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateDiscountTypeSpecified() As Boolean
            Get
                Return Me.rateDiscountTypeFieldSpecified
            End Get
            Set
                Me.rateDiscountTypeFieldSpecified = value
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
        
        '''<remarks/>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                ' As with FreightClass, this setter leaves PercentSpecified unchanged. A caller
                ' that sets a percent must also set the flag.
                Me.percentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class Rebate
        
        Private rebateTypeField As RebateType
        
        ''' <summary>
        ''' RebateType needs RebateTypeSpecified before it is written.
        ''' </summary>
        Private rebateTypeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        ''' <summary>
        ''' This field follows the same rule as RateDiscount.Percent: a zero is sent only when
        ''' PercentSpecified is True.
        ''' </summary>
        Private percentField As Decimal
        
        Private percentFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RebateType() As RebateType
            Get
                Return Me.rebateTypeField
            End Get
            Set
                Me.rebateTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RebateTypeSpecified() As Boolean
            Get
                Return Me.rebateTypeFieldSpecified
            End Get
            Set
                Me.rebateTypeFieldSpecified = value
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
        
        '''<remarks/>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class Surcharge
        
        Private surchargeTypeField As SurchargeType
        
        ''' <summary>
        ''' SurchargeTypeSpecified and LevelSpecified are independent. A surcharge can be sent with
        ''' a type but no Level element, or the other way round.
        ''' </summary>
        Private surchargeTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Level holds the enum's zero member whenever LevelSpecified is False.
        ''' </summary>
        Private levelField As SurchargeLevelType
        
        Private levelFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        '''<remarks/>
        Public Property SurchargeType() As SurchargeType
            Get
                Return Me.surchargeTypeField
            End Get
            Set
                Me.surchargeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SurchargeTypeSpecified() As Boolean
            Get
                Return Me.surchargeTypeFieldSpecified
            End Get
            Set
                Me.surchargeTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Level() As SurchargeLevelType
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LevelSpecified() As Boolean
            Get
                Return Me.levelFieldSpecified
            End Get
            Set
                Me.levelFieldSpecified = value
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
        
        '''<remarks/>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class Tax
        
        Private taxTypeField As TaxType
        
        ''' <summary>
        ''' TaxType needs TaxTypeSpecified before it is written. Amount has no flag and is omitted
        ''' only when it is Nothing.
        ''' </summary>
        Private taxTypeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        '''<remarks/>
        Public Property TaxType() As TaxType
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxTypeSpecified() As Boolean
            Get
                Return Me.taxTypeFieldSpecified
            End Get
            Set
                Me.taxTypeFieldSpecified = value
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
        
        '''<remarks/>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class EdtCommodityTax
        
        Private harmonizedCodeField As String
        
        ''' <summary>
        ''' The XmlElement attribute on the array property flattens it. Each detail becomes its own
        ''' Taxes element directly inside this type, with no wrapper element. Three details give
        ''' three sibling Taxes elements; Nothing or an empty array writes none.
        ''' </summary>
        Private taxesField() As EdtTaxDetail
        
        '''<remarks/>
        Public Property HarmonizedCode() As String
            Get
                Return Me.harmonizedCodeField
            End Get
            Set
                Me.harmonizedCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As EdtTaxDetail()
            Get
                ' The getter returns the stored array itself, not a copy, so changing its items
                ' changes this object. When reading, expect the array to be either Nothing or
                ' empty if no Taxes elements arrived.
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class EdtTaxDetail
        
        ''' <summary>
        ''' TaxType holds the enum's zero member whenever TaxTypeSpecified is False.
        ''' </summary>
        Private taxTypeField As EdtTaxType
        
        Private taxTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' DataType "date" writes only the date part. A value whose time is 14:30 is sent without
        ''' that time, and a value read back always has midnight as its time.
        ''' </summary>
        Private effectiveDateField As Date
        
        ''' <summary>
        ''' A Date can never be Nothing. When the element is absent, EffectiveDate holds
        ''' Date.MinValue and this flag is False, so check the flag before using the date.
        ''' </summary>
        Private effectiveDateFieldSpecified As Boolean
        
        Private nameField As String
        
        Private taxableValueField As Money
        
        Private descriptionField As String
        
        Private formulaField As String
        
        ''' <summary>
        ''' TaxableValue, Formula and Amount are stored independently. This class does not compute
        ''' Amount from the other two.
        ''' </summary>
        Private amountField As Money
        
        '''<remarks/>
        Public Property TaxType() As EdtTaxType
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxTypeSpecified() As Boolean
            Get
                Return Me.taxTypeFieldSpecified
            End Get
            Set
                Me.taxTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxableValue() As Money
            Get
                Return Me.taxableValueField
            End Get
            Set
                Me.taxableValueField = value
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
        
        '''<remarks/>
        Public Property Formula() As String
            Get
                Return Me.formulaField
            End Get
            Set
                Me.formulaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class VariableHandlingCharges
        
        ''' <summary>
        ''' All four members are Money references, so there are no Specified flags. Each charge is
        ''' omitted only by leaving it Nothing. This class does not add the fixed and percent
        ''' charges into the total.
        ''' </summary>
        Private variableHandlingChargeField As Money
        
        Private fixedVariableHandlingChargeField As Money
        
        Private percentVariableHandlingChargeField As Money
        
        Private totalCustomerChargeField As Money
        
        '''<remarks/>
        Public Property VariableHandlingCharge() As Money
            Get
                Return Me.variableHandlingChargeField
            End Get
            Set
                Me.variableHandlingChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FixedVariableHandlingCharge() As Money
            Get
                Return Me.fixedVariableHandlingChargeField
            End Get
            Set
                Me.fixedVariableHandlingChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PercentVariableHandlingCharge() As Money
            Get
                Return Me.percentVariableHandlingChargeField
            End Get
            Set
                Me.percentVariableHandlingChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalCustomerCharge() As Money
            Get
                Return Me.totalCustomerChargeField
            End Get
            Set
                Me.totalCustomerChargeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedHoldAtLocationDetail
        
        ''' <summary>
        ''' HoldingLocation is a reference and is omitted when Nothing. HoldingLocationType is an
        ''' enum and is written only when HoldingLocationTypeSpecified is True.
        ''' </summary>
        Private holdingLocationField As ContactAndAddress
        
        Private holdingLocationTypeField As FedExLocationType
        
        Private holdingLocationTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property HoldingLocation() As ContactAndAddress
            Get
                Return Me.holdingLocationField
            End Get
            Set
                Me.holdingLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HoldingLocationType() As FedExLocationType
            Get
                Return Me.holdingLocationTypeField
            End Get
            Set
                Me.holdingLocationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HoldingLocationTypeSpecified() As Boolean
            Get
                Return Me.holdingLocationTypeFieldSpecified
            End Get
            Set
                Me.holdingLocationTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedEtdDetail
        
        ''' <summary>
        ''' Both members are references, so there are no flags. FolderId is omitted when Nothing.
        ''' </summary>
        Private folderIdField As String
        
        ''' <summary>
        ''' Each upload detail is written as its own UploadDocumentReferenceDetails element, with no
        ''' wrapper. Items keep their array order when written and when read.
        ''' </summary>
        Private uploadDocumentReferenceDetailsField() As UploadDocumentReferenceDetail
        
        '''<remarks/>
        Public Property FolderId() As String
            Get
                Return Me.folderIdField
            End Get
            Set
                Me.folderIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("UploadDocumentReferenceDetails")>  _
        Public Property UploadDocumentReferenceDetails() As UploadDocumentReferenceDetail()
            Get
                ' The stored array is returned as is, not copied.
                Return Me.uploadDocumentReferenceDetailsField
            End Get
            Set
                Me.uploadDocumentReferenceDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocument
        
        ''' <summary>
        ''' The document type enum reads as its zero member whenever TypeSpecified is False.
        ''' </summary>
        Private typeField As ReturnedShippingDocumentType
        
        ''' <summary>
        ''' Type, Grouping, ShippingDocumentDisposition and ImageType each have their own Specified
        ''' flag. A document can carry any mix of them, and each one left unflagged is dropped from
        ''' the XML.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Localizations is flattened: each item is its own Localizations element inside the
        ''' document.
        ''' </summary>
        Private localizationsField() As Localization
        
        Private groupingField As ShippingDocumentGroupingType
        
        Private groupingFieldSpecified As Boolean
        
        Private shippingDocumentDispositionField As ShippingDocumentDispositionType
        
        Private shippingDocumentDispositionFieldSpecified As Boolean
        
        ''' <summary>
        ''' AccessReference is a plain string. Nothing omits it.
        ''' </summary>
        Private accessReferenceField As String
        
        ''' <summary>
        ''' ImageType is an enum and holds its zero member when ImageTypeSpecified is False.
        ''' </summary>
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The nonNegativeInteger type maps to String here, so the number is kept as text, for
        ''' example "300". The setter stores whatever text it is given without checking it. Nothing
        ''' omits the element.
        ''' </summary>
        Private resolutionField As String
        
        ''' <summary>
        ''' CopiesToPrint is also nonNegativeInteger text. "0" is inside that type's range and "-1"
        ''' is outside it. This class does not enforce that range.
        ''' </summary>
        Private copiesToPrintField As String
        
        ''' <summary>
        ''' Each part is its own Parts element inside the document. Array order is the order
        ''' written, and reading keeps the order of the XML.
        ''' </summary>
        Private partsField() As ShippingDocumentPart
        
        '''<remarks/>
        Public Property Type() As ReturnedShippingDocumentType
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
        <System.Xml.Serialization.XmlElementAttribute("Localizations")>  _
        Public Property Localizations() As Localization()
            Get
                ' The stored array is returned as is, not copied.
                Return Me.localizationsField
            End Get
            Set
                Me.localizationsField = value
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
        Public Property ShippingDocumentDisposition() As ShippingDocumentDispositionType
            Get
                Return Me.shippingDocumentDispositionField
            End Get
            Set
                Me.shippingDocumentDispositionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShippingDocumentDispositionSpecified() As Boolean
            Get
                Return Me.shippingDocumentDispositionFieldSpecified
            End Get
            Set
                Me.shippingDocumentDispositionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccessReference() As String
            Get
                Return Me.accessReferenceField
            End Get
            Set
                Me.accessReferenceField = value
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Resolution() As String
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property CopiesToPrint() As String
            Get
                Return Me.copiesToPrintField
            End Get
            Set
                Me.copiesToPrintField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Parts")>  _
        Public Property Parts() As ShippingDocumentPart()
            Get
                ' The stored array is returned as is, not copied.
                Return Me.partsField
            End Get
            Set
                Me.partsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentPart
        
        ''' <summary>
        ''' positiveInteger excludes zero, so "1" is the smallest value in range for the sequence
        ''' number. It is held as text and not checked here.
        ''' </summary>
        Private documentPartSequenceNumberField As String
        
        ''' <summary>
        ''' The bytes travel as base64Binary text, where every 3 bytes become 4 characters. A
        ''' 3000-byte image, for example, takes 4000 characters in the XML, and reading decodes it
        ''' back into bytes.
        ''' </summary>
        Private imageField() As Byte
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property DocumentPartSequenceNumber() As String
            Get
                Return Me.documentPartSequenceNumberField
            End Get
            Set
                Me.documentPartSequenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Image() As Byte()
            Get
                ' The getter hands out the stored byte array itself, so writing into it changes
                ' this part's image.
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class AssociatedShipmentDetail
        
        ''' <summary>
        ''' Type, ServiceType and PackagingType are enums, and each is written only when its
        ''' Specified flag is True. All other members are references and are omitted when Nothing.
        ''' </summary>
        Private typeField As AssociatedShipmentType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sender and Recipient are references. Either can be Nothing, and it is then left out of
        ''' the XML.
        ''' </summary>
        Private senderField As Party
        
        Private recipientField As Party
        
        ''' <summary>
        ''' ServiceType is written only when ServiceTypeSpecified is True.
        ''' </summary>
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' PackagingType is written only when PackagingTypeSpecified is True.
        ''' </summary>
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' TrackingId is a single reference here, unlike the TrackingIds array of
        ''' CompletedPackageDetail.
        ''' </summary>
        Private trackingIdField As TrackingId
        
        ''' <summary>
        ''' Each reference becomes its own CustomerReferences element, with no wrapper.
        ''' </summary>
        Private customerReferencesField() As CustomerReference
        
        ''' <summary>
        ''' The shipment and package operational details are independent references. Either can be
        ''' present without the other.
        ''' </summary>
        Private shipmentOperationalDetailField As ShipmentOperationalDetail
        
        ''' <summary>
        ''' Here the property and the element share the name PackageOperationalDetail.
        ''' CompletedPackageDetail writes the same type under the element name OperationalDetail,
        ''' because the element name follows the property name and not the type name.
        ''' </summary>
        Private packageOperationalDetailField As PackageOperationalDetail
        
        ''' <summary>
        ''' The label reuses ShippingDocument, so its image parts and their base64 sizes follow the
        ''' rules of that type.
        ''' </summary>
        Private labelField As ShippingDocument
        
        '''<remarks/>
        Public Property Type() As AssociatedShipmentType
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
        Public Property Sender() As Party
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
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
        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                Me.trackingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                ' The getter returns the stored array itself.
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipmentOperationalDetail() As ShipmentOperationalDetail
            Get
                Return Me.shipmentOperationalDetailField
            End Get
            Set
                Me.shipmentOperationalDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackageOperationalDetail() As PackageOperationalDetail
            Get
                Return Me.packageOperationalDetailField
            End Get
            Set
                Me.packageOperationalDetailField = value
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
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class PackageOperationalDetail
        
        ''' <summary>
        ''' AstraHandlingText and GroundServiceCode are plain strings, stored and sent as given.
        ''' </summary>
        Private astraHandlingTextField As String
        
        ''' <summary>
        ''' Operational instructions are flattened: each one is its own OperationalInstructions
        ''' element, written and read in array order.
        ''' </summary>
        Private operationalInstructionsField() As OperationalInstruction
        
        ''' <summary>
        ''' Barcodes is a single reference holding both barcode lists. When it is Nothing, no
        ''' Barcodes element is written at all.
        ''' </summary>
        Private barcodesField As PackageBarcodes
        
        Private groundServiceCodeField As String
        
        '''<remarks/>
        Public Property AstraHandlingText() As String
            Get
                Return Me.astraHandlingTextField
            End Get
            Set
                Me.astraHandlingTextField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("OperationalInstructions")>  _
        Public Property OperationalInstructions() As OperationalInstruction()
            Get
                ' The stored array is returned as is, not copied.
                Return Me.operationalInstructionsField
            End Get
            Set
                Me.operationalInstructionsField = value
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
        Public Property GroundServiceCode() As String
            Get
                Return Me.groundServiceCodeField
            End Get
            Set
                Me.groundServiceCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class OperationalInstruction
        
        ''' <summary>
        ''' Number and Content are independent. A Content without a Number is allowed by this class.
        ''' </summary>
        Private numberField As Integer
        
        ''' <summary>
        ''' Number is an Integer, so 0 is a real value. When reading, a missing Number element also
        ''' leaves 0, with this flag False. Only the flag tells the two cases apart.
        ''' </summary>
        Private numberFieldSpecified As Boolean
        
        ''' <summary>
        ''' Content is plain text, and Nothing omits it.
        ''' </summary>
        Private contentField As String
        
        '''<remarks/>
        Public Property Number() As Integer
            Get
                Return Me.numberField
            End Get
            Set
                ' This setter does not set NumberSpecified. A number assigned without the flag is
                ' not written.
                Me.numberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberSpecified() As Boolean
            Get
                Return Me.numberFieldSpecified
            End Get
            Set
                Me.numberFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class PackageBarcodes
        
        ''' <summary>
        ''' BinaryBarcodes and StringBarcodes are separate flattened lists. Either can be Nothing or
        ''' empty while the other has items.
        ''' </summary>
        Private binaryBarcodesField() As BinaryBarcode
        
        Private stringBarcodesField() As StringBarcode
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BinaryBarcodes")>  _
        Public Property BinaryBarcodes() As BinaryBarcode()
            Get
                ' The getter returns the stored array, not a copy.
                Return Me.binaryBarcodesField
            End Get
            Set
                Me.binaryBarcodesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("StringBarcodes")>  _
        Public Property StringBarcodes() As StringBarcode()
            Get
                ' The getter returns the stored array, not a copy.
                Return Me.stringBarcodesField
            End Get
            Set
                Me.stringBarcodesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class BinaryBarcode
        
        ''' <summary>
        ''' Value can be set with no type, and an unflagged type is not written.
        ''' </summary>
        Private typeField As BinaryBarcodeType
        
        ''' <summary>
        ''' The barcode type is an enum and is written only when TypeSpecified is True.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Value travels as base64Binary text, 4 characters for every 3 bytes. The getter returns
        ''' the stored array, not a copy.
        ''' </summary>
        Private valueField() As Byte
        
        '''<remarks/>
        Public Property Type() As BinaryBarcodeType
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Property Value() As Byte()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class StringBarcode
        
        ''' <summary>
        ''' The type enum is written only when TypeSpecified is True.
        ''' </summary>
        Private typeField As StringBarcodeType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike BinaryBarcode, this value is plain text and is written as is.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        Public Property Type() As StringBarcodeType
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
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedCodDetail
        
        ''' <summary>
        ''' CollectionAmount is omitted when Nothing. AdjustmentType is written only when
        ''' AdjustmentTypeSpecified is True.
        ''' </summary>
        Private collectionAmountField As Money
        
        ''' <summary>
        ''' As with the other enum fields, this value means nothing unless AdjustmentTypeSpecified
        ''' is True.
        ''' </summary>
        Private adjustmentTypeField As CodAdjustmentType
        
        Private adjustmentTypeFieldSpecified As Boolean
        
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
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedPackageDetail
        
        ''' <summary>
        ''' positiveInteger text starts at "1"; "0" is outside that type. This class stores the text
        ''' without checking it.
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' Each tracking id is its own TrackingIds element, so one package can carry several of
        ''' them as siblings.
        ''' </summary>
        Private trackingIdsField() As TrackingId
        
        ''' <summary>
        ''' GroupNumber is nonNegativeInteger, so unlike SequenceNumber it allows "0". It is also
        ''' held as unchecked text.
        ''' </summary>
        Private groupNumberField As String
        
        Private oversizeClassField As OversizeClassType
        
        ''' <summary>
        ''' OversizeClass and SignatureOption are enums, and each needs its Specified flag before it
        ''' is sent.
        ''' </summary>
        Private oversizeClassFieldSpecified As Boolean
        
        ''' <summary>
        ''' PackageRating is a reference and is omitted when Nothing.
        ''' </summary>
        Private packageRatingField As PackageRating
        
        ''' <summary>
        ''' The element here is named OperationalDetail although its type is
        ''' PackageOperationalDetail. Renaming this property renames the element and stops incoming
        ''' data from matching.
        ''' </summary>
        Private operationalDetailField As PackageOperationalDetail
        
        ''' <summary>
        ''' The label is a single ShippingDocument, and its Parts hold the image bytes.
        ''' </summary>
        Private labelField As ShippingDocument
        
        ''' <summary>
        ''' PackageDocuments is flattened into sibling PackageDocuments elements and is separate
        ''' from Label. A package can have a label and any number of further documents.
        ''' </summary>
        Private packageDocumentsField() As ShippingDocument
        
        ''' <summary>
        ''' The COD return detail belongs to this package alone and is stored apart from the
        ''' shipment's CompletedCodDetail.
        ''' </summary>
        Private codReturnDetailField As CodReturnPackageDetail
        
        ''' <summary>
        ''' SignatureOption keeps the enum's zero member whenever its flag is False after reading,
        ''' so read the flag first.
        ''' </summary>
        Private signatureOptionField As SignatureOptionType
        
        Private signatureOptionFieldSpecified As Boolean
        
        ''' <summary>
        ''' DryIceWeight is a reference. Nothing omits the element, and that is not the same as a
        ''' Weight with a zero value.
        ''' </summary>
        Private dryIceWeightField As Weight
        
        ''' <summary>
        ''' HazardousPackageDetail and CodReturnDetail are references. Each is omitted when Nothing
        ''' and reads back as Nothing when absent.
        ''' </summary>
        Private hazardousPackageDetailField As CompletedHazardousPackageDetail
        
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
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>  _
        Public Property TrackingIds() As TrackingId()
            Get
                ' The getter returns the stored array, so changing it alters this package.
                Return Me.trackingIdsField
            End Get
            Set
                Me.trackingIdsField = value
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
        Public Property OversizeClass() As OversizeClassType
            Get
                Return Me.oversizeClassField
            End Get
            Set
                Me.oversizeClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OversizeClassSpecified() As Boolean
            Get
                Return Me.oversizeClassFieldSpecified
            End Get
            Set
                Me.oversizeClassFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackageRating() As PackageRating
            Get
                Return Me.packageRatingField
            End Get
            Set
                Me.packageRatingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OperationalDetail() As PackageOperationalDetail
            Get
                Return Me.operationalDetailField
            End Get
            Set
                Me.operationalDetailField = value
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PackageDocuments")>  _
        Public Property PackageDocuments() As ShippingDocument()
            Get
                ' The stored array is returned as is, not copied.
                Return Me.packageDocumentsField
            End Get
            Set
                Me.packageDocumentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodReturnDetail() As CodReturnPackageDetail
            Get
                Return Me.codReturnDetailField
            End Get
            Set
                Me.codReturnDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureOption() As SignatureOptionType
            Get
                Return Me.signatureOptionField
            End Get
            Set
                Me.signatureOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SignatureOptionSpecified() As Boolean
            Get
                Return Me.signatureOptionFieldSpecified
            End Get
            Set
                Me.signatureOptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DryIceWeight() As Weight
            Get
                Return Me.dryIceWeightField
            End Get
            Set
                Me.dryIceWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HazardousPackageDetail() As CompletedHazardousPackageDetail
            Get
                Return Me.hazardousPackageDetailField
            End Get
            Set
                Me.hazardousPackageDetailField = value
            End Set
        End Property
    End Class
    
End Namespace
