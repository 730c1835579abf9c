Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip
    
    ''' <summary>
    ''' Instances cross the wire through XmlSerializer, and the XmlType namespace must match the
    ''' service schema exactly; elements in any other namespace are not read into this type. Both
    ''' values here are plain strings with no Specified flag, so a null Category or Value is simply
    ''' left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class EdtExciseCondition
        
        Private categoryField As String
        
        Private valueField As String
        
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' PreferenceCriterion, ProducerDetermination and NetCostMethod are enums, which cannot be
    ''' null, so each has a Specified flag that alone decides whether it is written. ProducerId and
    ''' NetCostDateRange are references and are written whenever they are non-null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class NaftaCommodityDetail
        
        Private preferenceCriterionField As NaftaPreferenceCriterionCode
        
        Private preferenceCriterionFieldSpecified As Boolean
        
        Private producerDeterminationField As NaftaProducerDeterminationCode
        
        Private producerDeterminationFieldSpecified As Boolean
        
        Private producerIdField As String
        
        Private netCostMethodField As NaftaNetCostMethodCode
        
        Private netCostMethodFieldSpecified As Boolean
        
        Private netCostDateRangeField As DateRange
        
        Public Property PreferenceCriterion() As NaftaPreferenceCriterionCode
            Get
                Return Me.preferenceCriterionField
            End Get
            Set
                Me.preferenceCriterionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes PreferenceCriterion only when this is True, and sets it to True
        ''' when a parsed reply contains the element. XmlIgnore keeps the flag itself out of the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PreferenceCriterionSpecified() As Boolean
            Get
                Return Me.preferenceCriterionFieldSpecified
            End Get
            Set
                Me.preferenceCriterionFieldSpecified = value
            End Set
        End Property
        
        Public Property ProducerDetermination() As NaftaProducerDeterminationCode
            Get
                Return Me.producerDeterminationField
            End Get
            Set
                Me.producerDeterminationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning ProducerDetermination without also setting this to True has no effect on the
        ''' request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProducerDeterminationSpecified() As Boolean
            Get
                Return Me.producerDeterminationFieldSpecified
            End Get
            Set
                Me.producerDeterminationFieldSpecified = value
            End Set
        End Property
        
        Public Property ProducerId() As String
            Get
                Return Me.producerIdField
            End Get
            Set
                Me.producerIdField = value
            End Set
        End Property
        
        Public Property NetCostMethod() As NaftaNetCostMethodCode
            Get
                Return Me.netCostMethodField
            End Get
            Set
                Me.netCostMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After reading a reply that lacks NetCostMethod, this stays False and NetCostMethod holds
        ''' the enum's zero value. Check this flag before trusting the code.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NetCostMethodSpecified() As Boolean
            Get
                Return Me.netCostMethodFieldSpecified
            End Get
            Set
                Me.netCostMethodFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The nested range has its own Begins and Ends flags. If neither is set, an assigned
        ''' DateRange serializes as an empty element.
        ''' </summary>
        Public Property NetCostDateRange() As DateRange
            Get
                Return Me.netCostDateRangeField
            End Get
            Set
                Me.netCostDateRangeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Nothing here checks that Begins falls on or before Ends. Each bound has its own flag, so
    ''' either end can be omitted to form an open range.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class DateRange
        
        Private beginsField As Date
        
        Private beginsFieldSpecified As Boolean
        
        Private endsField As Date
        
        Private endsFieldSpecified As Boolean
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day and drops the time of day. A value at 14:30
        ''' goes out as that day alone, and parsed values come back at midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Begins() As Date
            Get
                Return Me.beginsField
            End Get
            Set
                Me.beginsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, so a new DateRange writes neither bound until a flag is set. Until
        ''' then Begins still holds Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BeginsSpecified() As Boolean
            Get
                Return Me.beginsFieldSpecified
            End Get
            Set
                Me.beginsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same day-only encoding as Begins.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Ends() As Date
            Get
                Return Me.endsField
            End Get
            Set
                Me.endsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of BeginsSpecified, so Ends can be sent without Begins and the reverse.
        ''' </summary>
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
    
    ''' <summary>
    ''' Only B13AFilingOption is gated by a Specified flag. The two strings and
    ''' DestinationControlDetail are omitted whenever they are null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ExportDetail
        
        Private b13AFilingOptionField As B13AFilingOptionType
        
        Private b13AFilingOptionFieldSpecified As Boolean
        
        Private exportComplianceStatementField As String
        
        Private permitNumberField As String
        
        Private destinationControlDetailField As DestinationControlDetail
        
        Public Property B13AFilingOption() As B13AFilingOptionType
            Get
                Return Me.b13AFilingOptionField
            End Get
            Set
                Me.b13AFilingOptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is left False, the filing option is dropped even when B13AFilingOption was
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property B13AFilingOptionSpecified() As Boolean
            Get
                Return Me.b13AFilingOptionFieldSpecified
            End Get
            Set
                Me.b13AFilingOptionFieldSpecified = value
            End Set
        End Property
        
        Public Property ExportComplianceStatement() As String
            Get
                Return Me.exportComplianceStatementField
            End Get
            Set
                Me.exportComplianceStatementField = value
            End Set
        End Property
        
        Public Property PermitNumber() As String
            Get
                Return Me.permitNumberField
            End Get
            Set
                Me.permitNumberField = value
            End Set
        End Property
        
        Public Property DestinationControlDetail() As DestinationControlDetail
            Get
                Return Me.destinationControlDetailField
            End Get
            Set
                Me.destinationControlDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' StatementTypes repeats, while DestinationCountries and EndUser are single strings that are
    ''' omitted when null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class DestinationControlDetail
        
        Private statementTypesField() As DestinationControlStatementType
        
        Private destinationCountriesField As String
        
        Private endUserField As String
        
        ''' <summary>
        ''' XmlElement on an array writes each item as a sibling StatementTypes element with no
        ''' wrapper. A null array and an empty array both write nothing, so a reply without the
        ''' element can leave this as Nothing; check before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StatementTypes")>  _
        Public Property StatementTypes() As DestinationControlStatementType()
            Get
                Return Me.statementTypesField
            End Get
            Set
                ' The array reference is stored as given, not copied, so later changes to the
                ' caller's array show up in what is serialized.
                Me.statementTypesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent as one element holding one string. The serializer does no splitting or joining of
        ''' its content.
        ''' </summary>
        Public Property DestinationCountries() As String
            Get
                Return Me.destinationCountriesField
            End Get
            Set
                Me.destinationCountriesField = value
            End Set
        End Property
        
        Public Property EndUser() As String
            Get
                Return Me.endUserField
            End Get
            Set
                Me.endUserField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomsDeclarationStatementDetail
        
        Private typesField() As CustomsDeclarationStatementType
        
        Private naftaLowValueStatementDetailField As NaftaLowValueStatementDetail
        
        ''' <summary>
        ''' Types is flattened in the same way as StatementTypes: one Types element per item, none
        ''' for a null or empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Types")>  _
        Public Property Types() As CustomsDeclarationStatementType()
            Get
                Return Me.typesField
            End Get
            Set
                Me.typesField = value
            End Set
        End Property
        
        Public Property NaftaLowValueStatementDetail() As NaftaLowValueStatementDetail
            Get
                Return Me.naftaLowValueStatementDetailField
            End Get
            Set
                Me.naftaLowValueStatementDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The only member is an enum behind a Specified flag. An instance with RoleSpecified False
    ''' therefore serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class NaftaLowValueStatementDetail
        
        Private roleField As CustomsRoleType
        
        Private roleFieldSpecified As Boolean
        
        Public Property Role() As CustomsRoleType
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for Role to appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set
                Me.roleFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Each report detail is its own type even where the members match, so a detail built for one
    ''' report cannot be assigned to another report's property; build a new instance instead. Null
    ''' details are left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationDocumentSpecification
        
        Private consolidationDocumentTypesField() As RequestedConsolidationDocumentType
        
        Private condensedCrnReportDetailField As CondensedCrnReportDetail
        
        Private consolidatedCommercialInvoiceDetailField As ConsolidatedCommercialInvoiceDetail
        
        Private customDocumentDetailsField() As CustomConsolidationDocumentDetail
        
        Private consolidatedCustomsLinehaulReportDetailField As ConsolidationCustomsLinehaulReportDetail
        
        Private consolidatedPartyReportDetailField As ConsolidatedPartyReportDetail
        
        Private consolidatedSoldToSummaryReportDetailField As ConsolidatedSoldToSummaryReportDetail
        
        Private customsPackingListDetailField As CustomsPackingListDetail
        
        Private crnReportDetailField As CrnReportDetail
        
        ''' <summary>
        ''' Listing a document type here and filling its matching detail property are separate
        ''' steps, and nothing in this class ties one to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ConsolidationDocumentTypes")>  _
        Public Property ConsolidationDocumentTypes() As RequestedConsolidationDocumentType()
            Get
                Return Me.consolidationDocumentTypesField
            End Get
            Set
                Me.consolidationDocumentTypesField = value
            End Set
        End Property
        
        Public Property CondensedCrnReportDetail() As CondensedCrnReportDetail
            Get
                Return Me.condensedCrnReportDetailField
            End Get
            Set
                Me.condensedCrnReportDetailField = value
            End Set
        End Property
        
        Public Property ConsolidatedCommercialInvoiceDetail() As ConsolidatedCommercialInvoiceDetail
            Get
                Return Me.consolidatedCommercialInvoiceDetailField
            End Get
            Set
                Me.consolidatedCommercialInvoiceDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the single report details, custom documents repeat. Each array item becomes one
        ''' CustomDocumentDetails element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomDocumentDetails")>  _
        Public Property CustomDocumentDetails() As CustomConsolidationDocumentDetail()
            Get
                Return Me.customDocumentDetailsField
            End Get
            Set
                Me.customDocumentDetailsField = value
            End Set
        End Property
        
        Public Property ConsolidatedCustomsLinehaulReportDetail() As ConsolidationCustomsLinehaulReportDetail
            Get
                Return Me.consolidatedCustomsLinehaulReportDetailField
            End Get
            Set
                Me.consolidatedCustomsLinehaulReportDetailField = value
            End Set
        End Property
        
        Public Property ConsolidatedPartyReportDetail() As ConsolidatedPartyReportDetail
            Get
                Return Me.consolidatedPartyReportDetailField
            End Get
            Set
                Me.consolidatedPartyReportDetailField = value
            End Set
        End Property
        
        Public Property ConsolidatedSoldToSummaryReportDetail() As ConsolidatedSoldToSummaryReportDetail
            Get
                Return Me.consolidatedSoldToSummaryReportDetailField
            End Get
            Set
                Me.consolidatedSoldToSummaryReportDetailField = value
            End Set
        End Property
        
        Public Property CustomsPackingListDetail() As CustomsPackingListDetail
            Get
                Return Me.customsPackingListDetailField
            End Get
            Set
                Me.customsPackingListDetailField = value
            End Set
        End Property
        
        Public Property CrnReportDetail() As CrnReportDetail
            Get
                Return Me.crnReportDetailField
            End Get
            Set
                Me.crnReportDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the same three members as the other report details: a format, image usages and a
    ''' signature name. Each is omitted when null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CondensedCrnReportDetail
        
        Private formatField As ShippingDocumentFormat
        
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
        
        ''' <summary>
        ''' Flattened like the other arrays. The array reference is stored without copying.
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
    ''' Describes how a document is produced. The three value-typed settings (ImageType, StockType,
    ''' ProvideInstructions) each need their Specified flag set to be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShippingDocumentFormat
        
        Private dispositionsField() As ShippingDocumentDispositionDetail
        
        Private topOfPageOffsetField As LinearMeasure
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private stockTypeField As ShippingDocumentStockType
        
        Private stockTypeFieldSpecified As Boolean
        
        Private provideInstructionsField As Boolean
        
        Private provideInstructionsFieldSpecified As Boolean
        
        Private optionsRequestedField() As DocumentFormatOptionType
        
        Private localizationField As Localization
        
        Private customDocumentIdentifierField As String
        
        ''' <summary>
        ''' Writes one Dispositions element per item, with no wrapper element.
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
        
        ''' <summary>
        ''' The measure's own ValueSpecified and UnitsSpecified must be True, or the offset is
        ''' written with no content.
        ''' </summary>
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
        ''' If this is left False, ImageType is not sent even after it has been assigned.
        ''' </summary>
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
        
        ''' <summary>
        ''' Controls StockType in the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StockTypeSpecified() As Boolean
            Get
                Return Me.stockTypeFieldSpecified
            End Get
            Set
                Me.stockTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, but False is only sent when ProvideInstructionsSpecified is True.
        ''' Without the flag no value goes out at all, so an explicit False needs both the value and
        ''' the flag.
        ''' </summary>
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
        ''' Unlike the other arrays here, XmlArrayItem nests the items. The output is a wrapper
        ''' OptionsRequested element holding one Options element per item. A null array writes no
        ''' wrapper, while an empty array writes an empty wrapper.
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
    ''' Value is a Decimal and Units an enum; neither can be null, so each has a flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class LinearMeasure
        
        Private valueField As Decimal
        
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
        
        ''' <summary>
        ''' A Value of 0 is sent only when this is True. With the flag False the element is dropped,
        ''' so a reader cannot tell an omitted offset from a zero one. For example, Value 0.5 with
        ''' both flags False serializes as an empty LinearMeasure.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        
        ''' <summary>
        ''' Independent of ValueSpecified. Setting only ValueSpecified sends a number with no units.
        ''' </summary>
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
    ''' Type and Id are each gated by their own flag. With both flags False, an instance serializes
    ''' as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomerImageUsage
        
        Private typeField As CustomerImageUsageType
        
        Private typeFieldSpecified As Boolean
        
        Private idField As ImageId
        
        Private idFieldSpecified As Boolean
        
        Public Property Type() As CustomerImageUsageType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for Type to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        
        ''' <summary>
        ''' Must be True for Id to be written.
        ''' </summary>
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
    
    ''' <summary>
    ''' Has the same member set as CondensedCrnReportDetail but is a separate type, so instances of
    ''' the two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidatedCommercialInvoiceDetail
        
        Private formatField As ShippingDocumentFormat
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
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
    
    ''' <summary>
    ''' Orientation and rotation are value types behind Specified flags. The remaining members are
    ''' references that are omitted when null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomConsolidationDocumentDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        Private labelRotationField As LabelRotationType
        
        Private labelRotationFieldSpecified As Boolean
        
        Private specificationIdField As String
        
        Private customDocumentIdentifierField As String
        
        Private docTabContentField As DocTabContent
        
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
        
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set
                Me.labelPrintingOrientationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of LabelRotationSpecified. Setting one flag leaves the other setting out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        
        ''' <summary>
        ''' If this is left False, LabelRotation is not sent even when it has been assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        
        ''' <summary>
        ''' Writes one CustomerImageUsages element per item, with no wrapper.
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
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationCustomsLinehaulReportDetail
        
        Private formatField As ShippingDocumentFormat
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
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
    
    ''' <summary>
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidatedPartyReportDetail
        
        Private formatField As ShippingDocumentFormat
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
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
    
    ''' <summary>
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidatedSoldToSummaryReportDetail
        
        Private formatField As ShippingDocumentFormat
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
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
    
    ''' <summary>
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomsPackingListDetail
        
        Private formatField As ShippingDocumentFormat
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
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
    
    ''' <summary>
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CrnReportDetail
        
        Private formatField As ShippingDocumentFormat
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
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
    
    ''' <summary>
    ''' Carries the authentication, client, transaction and version details, then the key of the
    ''' consolidation to fetch. Each member is a reference and is omitted when null, never sent as
    ''' an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class RetrieveConsolidationRequest
        
        ''' <summary>
        ''' The class is Serializable and this field has no NonSerialized mark, so binary
        ''' serialization of a request carries this detail along with the rest.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' Its Type and Date are written only when their flags are set, so a key built with only
        ''' Index filled sends just the index.
        ''' </summary>
        Private consolidationKeyField As ConsolidationKey
        
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set
                Me.webAuthenticationDetailField = value
            End Set
        End Property
        
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set
                Me.clientDetailField = value
            End Set
        End Property
        
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set
                Me.consolidationKeyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies a consolidation by type, index and date. Type and Date are value types behind
    ''' flags, and Index is a string that is omitted when null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationKey
        
        Private typeField As ConsolidationType
        
        Private typeFieldSpecified As Boolean
        
        Private indexField As String
        
        Private dateField As Date
        
        Private dateFieldSpecified As Boolean
        
        Public Property Type() As ConsolidationType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is left False, the key goes out without a type even after Type has been
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Square brackets are needed because Date is a Visual Basic keyword; the XML element is
        ''' still named Date. As in DateRange, only the calendar day is written, so any time of day
        ''' is lost.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, so a key built without setting this sends no date even though [Date]
        ''' holds a value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set
                Me.dateFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply read back by XmlSerializer. Members absent from the reply stay Nothing, or at their
    ''' zero value for value types without a flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetCreateOpenShipmentResultsReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
        Private indexField As String
        
        ''' <summary>
        ''' Has no Specified flag, so a reply that omits it leaves this at the enum's zero value,
        ''' which looks the same as a real value.
        ''' </summary>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read from sibling Notifications elements. It may be Nothing when the reply has none, so
        ''' check before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
            End Set
        End Property
        
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set
                Me.transactionDetailField = value
            End Set
        End Property
        
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only when the parsed reply contained ServiceType. When it is False, ServiceType
        ''' holds the enum's zero value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like Notifications and may likewise be Nothing when the reply carries no error
        ''' labels.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
        
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
    End Class
    
End Namespace
