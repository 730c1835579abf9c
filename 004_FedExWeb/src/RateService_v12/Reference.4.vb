Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v12
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Commodity
        
        ''' <summary>
        ''' One commodity line in a customs declaration. Any reference-typed property left Nothing
        ''' writes no element. The serializer writes child elements in the order the properties are
        ''' declared, so moving a property here changes the element order in the request.
        ''' </summary>
        Private nameField As String
        
        Private numberOfPiecesField As String
        
        Private descriptionField As String
        
        Private countryOfManufactureField As String
        
        Private harmonizedCodeField As String
        
        Private weightField As Weight
        
        Private quantityField As Decimal
        
        ''' <summary>
        ''' Decimal has no Nothing state, so this flag alone decides whether Quantity is written. If
        ''' Quantity is set to 12 while this stays False, no Quantity element is sent at all. When a
        ''' response is read, the serializer sets it True whenever the element was present.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        Private quantityUnitsField As String
        
        Private additionalMeasuresField() As Measure
        
        Private unitPriceField As Money
        
        Private customsValueField As Money
        
        Private exciseConditionsField() As EdtExciseCondition
        
        Private exportLicenseNumberField As String
        
        Private exportLicenseExpirationDateField As Date
        
        Private exportLicenseExpirationDateFieldSpecified As Boolean
        
        Private cIMarksAndNumbersField As String
        
        Private partNumberField As String
        
        Private naftaDetailField As NaftaCommodityDetail
        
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property NumberOfPieces() As String
            Get
                ' This is held as text because the serializer maps the schema's nonNegativeInteger
                ' to String. No numeric check happens in this class, so the caller must supply a
                ' whole number of zero or more, such as "4" but not "4.0" or "-1".
                Return Me.numberOfPiecesField
            End Get
            Set
                Me.numberOfPiecesField = value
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
        Public Property CountryOfManufacture() As String
            Get
                Return Me.countryOfManufactureField
            End Get
            Set
                Me.countryOfManufactureField = value
            End Set
        End Property
        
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
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                ' The serializer pairs this flag with Quantity through the "Specified" suffix on
                ' the name. XmlIgnore keeps the flag itself out of the XML. Renaming either
                ' property silently breaks the pairing, and Quantity would then always be written,
                ' even as 0.
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QuantityUnits() As String
            Get
                Return Me.quantityUnitsField
            End Get
            Set
                Me.quantityUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalMeasures")>  _
        Public Property AdditionalMeasures() As Measure()
            Get
                ' The array is written as one AdditionalMeasures element per item, in array order,
                ' with no wrapping element. Nothing and an empty array both write no element.
                Return Me.additionalMeasuresField
            End Get
            Set
                Me.additionalMeasuresField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UnitPrice() As Money
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ExciseConditions")>  _
        Public Property ExciseConditions() As EdtExciseCondition()
            Get
                ' Written as one ExciseConditions element per item, with no wrapper.
                Return Me.exciseConditionsField
            End Get
            Set
                Me.exciseConditionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportLicenseNumber() As String
            Get
                Return Me.exportLicenseNumberField
            End Get
            Set
                Me.exportLicenseNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExportLicenseExpirationDate() As Date
            Get
                ' The date data type writes only the calendar day. Any time of day stored here is
                ' dropped, so 14:30 on a given day is sent as just that day. A value read back has
                ' midnight as its time.
                Return Me.exportLicenseExpirationDateField
            End Get
            Set
                Me.exportLicenseExpirationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExportLicenseExpirationDateSpecified() As Boolean
            Get
                ' Works like QuantitySpecified. While this is False, no
                ' ExportLicenseExpirationDate element is sent, whatever Date value the property
                ' holds. Without the flag, an unset Date would go out as its default value.
                Return Me.exportLicenseExpirationDateFieldSpecified
            End Get
            Set
                Me.exportLicenseExpirationDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CIMarksAndNumbers() As String
            Get
                Return Me.cIMarksAndNumbersField
            End Get
            Set
                Me.cIMarksAndNumbersField = value
            End Set
        End Property
        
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
        Public Property NaftaDetail() As NaftaCommodityDetail
            Get
                Return Me.naftaDetailField
            End Get
            Set
                Me.naftaDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CommercialInvoice
        
        ''' <summary>
        ''' The invoice portion of customs clearance. Comments is a flat list of Comments elements,
        ''' one per string, in array order. The enum members TaxesOrMiscellaneousChargeType and
        ''' Purpose need their flags set to be sent.
        ''' </summary>
        Private commentsField() As String
        
        Private freightChargeField As Money
        
        Private taxesOrMiscellaneousChargeField As Money
        
        Private taxesOrMiscellaneousChargeTypeField As TaxesOrMiscellaneousChargeType
        
        ''' <summary>
        ''' An enum field starts at its zero value, which may be a real member. This flag, not the
        ''' enum value, decides whether TaxesOrMiscellaneousChargeType is sent. If it is left False,
        ''' a type set here is lost.
        ''' </summary>
        Private taxesOrMiscellaneousChargeTypeFieldSpecified As Boolean
        
        Private packingCostsField As Money
        
        Private handlingCostsField As Money
        
        Private specialInstructionsField As String
        
        Private declarationStatementField As String
        
        Private paymentTermsField As String
        
        Private purposeField As PurposeOfShipmentType
        
        ''' <summary>
        ''' Same rule as the charge type flag above. Purpose is sent only while PurposeSpecified is
        ''' True.
        ''' </summary>
        Private purposeFieldSpecified As Boolean
        
        Private originatorNameField As String
        
        Private termsOfSaleField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Comments")>  _
        Public Property Comments() As String()
            Get
                ' Written as repeated Comments elements with no wrapper; Nothing and an empty
                ' array both send no Comments element.
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightCharge() As Money
            Get
                Return Me.freightChargeField
            End Get
            Set
                Me.freightChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxesOrMiscellaneousCharge() As Money
            Get
                Return Me.taxesOrMiscellaneousChargeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxesOrMiscellaneousChargeType() As TaxesOrMiscellaneousChargeType
            Get
                Return Me.taxesOrMiscellaneousChargeTypeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxesOrMiscellaneousChargeTypeSpecified() As Boolean
            Get
                Return Me.taxesOrMiscellaneousChargeTypeFieldSpecified
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackingCosts() As Money
            Get
                Return Me.packingCostsField
            End Get
            Set
                Me.packingCostsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HandlingCosts() As Money
            Get
                Return Me.handlingCostsField
            End Get
            Set
                Me.handlingCostsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialInstructions() As String
            Get
                Return Me.specialInstructionsField
            End Get
            Set
                Me.specialInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeclarationStatement() As String
            Get
                Return Me.declarationStatementField
            End Get
            Set
                Me.declarationStatementField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentTerms() As String
            Get
                Return Me.paymentTermsField
            End Get
            Set
                Me.paymentTermsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Purpose() As PurposeOfShipmentType
            Get
                Return Me.purposeField
            End Get
            Set
                Me.purposeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PurposeSpecified() As Boolean
            Get
                Return Me.purposeFieldSpecified
            End Get
            Set
                Me.purposeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginatorName() As String
            Get
                Return Me.originatorNameField
            End Get
            Set
                Me.originatorNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TermsOfSale() As String
            Get
                Return Me.termsOfSaleField
            End Get
            Set
                Me.termsOfSaleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RecipientCustomsId
        
        ''' <summary>
        ''' A customs identifier for the recipient. Type is an enum and is sent only when
        ''' TypeSpecified is True. Value is text and is omitted when Nothing.
        ''' </summary>
        Private typeField As RecipientCustomsIdType
        
        ''' <summary>
        ''' If Type is set but this stays False, the identifier goes out with Value only.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Type() As RecipientCustomsIdType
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomsOptionDetail
        
        ''' <summary>
        ''' A customs option. Type is an enum gated by TypeSpecified; Description is omitted when
        ''' Nothing.
        ''' </summary>
        Private typeField As CustomsOptionType
        
        ''' <summary>
        ''' Type is written only while this is True.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        '''<remarks/>
        Public Property Type() As CustomsOptionType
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class BrokerDetail
        
        ''' <summary>
        ''' One broker entry in CustomsClearanceDetail.Brokers. Type needs TypeSpecified set; Broker
        ''' is omitted when Nothing.
        ''' </summary>
        Private typeField As BrokerType
        
        ''' <summary>
        ''' A broker entry with this left False carries no Type element.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        Private brokerField As Party
        
        '''<remarks/>
        Public Property Type() As BrokerType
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
        Public Property Broker() As Party
            Get
                Return Me.brokerField
            End Get
            Set
                Me.brokerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomsClearanceDetail
        
        ''' <summary>
        ''' Customs clearance data attached to a rate request. Brokers, Commodities and
        ''' RegulatoryControls are each written as repeated sibling elements with no wrapper; an
        ''' array left Nothing or empty sends none. Every enum, Boolean and Decimal here has a
        ''' Specified partner that must be True for it to be written.
        ''' </summary>
        Private brokersField() As BrokerDetail
        
        ''' <summary>
        ''' ClearanceBrokerage is an enum and is sent only when ClearanceBrokerageSpecified is True.
        ''' </summary>
        Private clearanceBrokerageField As ClearanceBrokerageType
        
        Private clearanceBrokerageFieldSpecified As Boolean
        
        Private customsOptionsField As CustomsOptionDetail
        
        Private importerOfRecordField As Party
        
        Private recipientCustomsIdField As RecipientCustomsId
        
        Private dutiesPaymentField As Payment
        
        Private documentContentField As InternationalDocumentContentType
        
        ''' <summary>
        ''' DocumentContent is written only while this is True.
        ''' </summary>
        Private documentContentFieldSpecified As Boolean
        
        Private customsValueField As Money
        
        Private freightOnValueField As FreightOnValueType
        
        ''' <summary>
        ''' FreightOnValue is written only while this is True.
        ''' </summary>
        Private freightOnValueFieldSpecified As Boolean
        
        Private insuranceChargesField As Money
        
        Private partiesToTransactionAreRelatedField As Boolean
        
        ''' <summary>
        ''' With this flag the Boolean has three states. Flag False sends nothing. Flag True sends
        ''' either true or false. Setting PartiesToTransactionAreRelated to False alone does not
        ''' send "false".
        ''' </summary>
        Private partiesToTransactionAreRelatedFieldSpecified As Boolean
        
        Private commercialInvoiceField As CommercialInvoice
        
        Private commoditiesField() As Commodity
        
        Private exportDetailField As ExportDetail
        
        Private regulatoryControlsField() As RegulatoryControlType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Brokers")>  _
        Public Property Brokers() As BrokerDetail()
            Get
                ' Each BrokerDetail becomes its own Brokers element, in array order.
                Return Me.brokersField
            End Get
            Set
                Me.brokersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClearanceBrokerage() As ClearanceBrokerageType
            Get
                Return Me.clearanceBrokerageField
            End Get
            Set
                Me.clearanceBrokerageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClearanceBrokerageSpecified() As Boolean
            Get
                Return Me.clearanceBrokerageFieldSpecified
            End Get
            Set
                Me.clearanceBrokerageFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomsOptions() As CustomsOptionDetail
            Get
                Return Me.customsOptionsField
            End Get
            Set
                Me.customsOptionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImporterOfRecord() As Party
            Get
                Return Me.importerOfRecordField
            End Get
            Set
                Me.importerOfRecordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecipientCustomsId() As RecipientCustomsId
            Get
                Return Me.recipientCustomsIdField
            End Get
            Set
                Me.recipientCustomsIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DutiesPayment() As Payment
            Get
                Return Me.dutiesPaymentField
            End Get
            Set
                Me.dutiesPaymentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DocumentContent() As InternationalDocumentContentType
            Get
                Return Me.documentContentField
            End Get
            Set
                Me.documentContentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentContentSpecified() As Boolean
            Get
                Return Me.documentContentFieldSpecified
            End Get
            Set
                Me.documentContentFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightOnValue() As FreightOnValueType
            Get
                Return Me.freightOnValueField
            End Get
            Set
                Me.freightOnValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightOnValueSpecified() As Boolean
            Get
                Return Me.freightOnValueFieldSpecified
            End Get
            Set
                Me.freightOnValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InsuranceCharges() As Money
            Get
                Return Me.insuranceChargesField
            End Get
            Set
                Me.insuranceChargesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PartiesToTransactionAreRelated() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedField
            End Get
            Set
                Me.partiesToTransactionAreRelatedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PartiesToTransactionAreRelatedSpecified() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedFieldSpecified
            End Get
            Set
                Me.partiesToTransactionAreRelatedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommercialInvoice() As CommercialInvoice
            Get
                Return Me.commercialInvoiceField
            End Get
            Set
                Me.commercialInvoiceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Commodities")>  _
        Public Property Commodities() As Commodity()
            Get
                ' One Commodities element per entry, with no wrapper, in array order. Nothing and
                ' an empty array both send none.
                Return Me.commoditiesField
            End Get
            Set
                Me.commoditiesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportDetail() As ExportDetail
            Get
                Return Me.exportDetailField
            End Get
            Set
                Me.exportDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RegulatoryControls")>  _
        Public Property RegulatoryControls() As RegulatoryControlType()
            Get
                ' Each enum value becomes its own RegulatoryControls element. The array needs no
                ' Specified flag, because Nothing or empty already sends nothing.
                Return Me.regulatoryControlsField
            End Get
            Set
                Me.regulatoryControlsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Payment
        
        ''' <summary>
        ''' Payment for a charge. PaymentType is an enum and reaches the XML only when
        ''' PaymentTypeSpecified is True; Payor is omitted when Nothing.
        ''' </summary>
        Private paymentTypeField As PaymentType
        
        ''' <summary>
        ''' PaymentType is written only while this is True.
        ''' </summary>
        Private paymentTypeFieldSpecified As Boolean
        
        Private payorField As Payor
        
        '''<remarks/>
        Public Property PaymentType() As PaymentType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PaymentTypeSpecified() As Boolean
            Get
                Return Me.paymentTypeFieldSpecified
            End Get
            Set
                Me.paymentTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Payor() As Payor
            Get
                Return Me.payorField
            End Get
            Set
                Me.payorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Payor
        
        ''' <summary>
        ''' Wraps the party responsible for payment. An empty Payor still writes its own element,
        ''' just with no child inside.
        ''' </summary>
        Private responsiblePartyField As Party
        
        '''<remarks/>
        Public Property ResponsibleParty() As Party
            Get
                Return Me.responsiblePartyField
            End Get
            Set
                Me.responsiblePartyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Volume
        
        ''' <summary>
        ''' A volume measurement. Both members are value types, so both rely on their Specified
        ''' flags rather than on Nothing to stay out of the XML.
        ''' </summary>
        Private unitsField As VolumeUnits
        
        ''' <summary>
        ''' Units and Value each have their own flag, and each element is written only when its flag
        ''' is True. Setting Value to 2.5 with ValueSpecified True but UnitsSpecified False sends a
        ''' volume with no unit.
        ''' </summary>
        Private unitsFieldSpecified As Boolean
        
        Private valueField As Decimal
        
        ''' <summary>
        ''' A Value of 0 is sent only when this flag is True. A False flag drops the element
        ''' whatever the Value holds.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Units() As VolumeUnits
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
        
        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightShipmentLineItem
        
        ''' <summary>
        ''' One freight line item. FreightClass and Packaging are enums and need their Specified
        ''' flags. Weight, Dimensions and Volume are reference types and are omitted when Nothing.
        ''' </summary>
        Private freightClassField As FreightClassType
        
        ''' <summary>
        ''' FreightClass is written only while this is True.
        ''' </summary>
        Private freightClassFieldSpecified As Boolean
        
        Private packagingField As PhysicalPackagingType
        
        ''' <summary>
        ''' Packaging is written only while this is True.
        ''' </summary>
        Private packagingFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private weightField As Weight
        
        Private dimensionsField As Dimensions
        
        Private volumeField As Volume
        
        '''<remarks/>
        Public Property FreightClass() As FreightClassType
            Get
                Return Me.freightClassField
            End Get
            Set
                Me.freightClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightClassSpecified() As Boolean
            Get
                Return Me.freightClassFieldSpecified
            End Get
            Set
                Me.freightClassFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Packaging() As PhysicalPackagingType
            Get
                Return Me.packagingField
            End Get
            Set
                Me.packagingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingSpecified() As Boolean
            Get
                Return Me.packagingFieldSpecified
            End Get
            Set
                Me.packagingFieldSpecified = value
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
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Volume() As Volume
            Get
                Return Me.volumeField
            End Get
            Set
                Me.volumeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightSpecialServicePayment
        
        ''' <summary>
        ''' Links a special service to a payment role. Both members are enums, so each is sent only
        ''' when its Specified flag is True.
        ''' </summary>
        Private specialServiceField As ShipmentSpecialServiceType
        
        ''' <summary>
        ''' SpecialService is written only while this is True.
        ''' </summary>
        Private specialServiceFieldSpecified As Boolean
        
        Private paymentTypeField As FreightShipmentRoleType
        
        ''' <summary>
        ''' PaymentType is written only while this is True.
        ''' </summary>
        Private paymentTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property SpecialService() As ShipmentSpecialServiceType
            Get
                Return Me.specialServiceField
            End Get
            Set
                Me.specialServiceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SpecialServiceSpecified() As Boolean
            Get
                Return Me.specialServiceFieldSpecified
            End Get
            Set
                Me.specialServiceFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentType() As FreightShipmentRoleType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PaymentTypeSpecified() As Boolean
            Get
                Return Me.paymentTypeFieldSpecified
            End Get
            Set
                Me.paymentTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class LiabilityCoverageDetail
        
        ''' <summary>
        ''' Liability coverage for freight. CoverageType needs CoverageTypeSpecified; CoverageAmount
        ''' is omitted when Nothing.
        ''' </summary>
        Private coverageTypeField As LiabilityCoverageType
        
        ''' <summary>
        ''' CoverageType is written only while this is True.
        ''' </summary>
        Private coverageTypeFieldSpecified As Boolean
        
        Private coverageAmountField As Money
        
        '''<remarks/>
        Public Property CoverageType() As LiabilityCoverageType
            Get
                Return Me.coverageTypeField
            End Get
            Set
                Me.coverageTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CoverageTypeSpecified() As Boolean
            Get
                Return Me.coverageTypeFieldSpecified
            End Get
            Set
                Me.coverageTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CoverageAmount() As Money
            Get
                Return Me.coverageAmountField
            End Get
            Set
                Me.coverageAmountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightShipmentDetail
        
        ''' <summary>
        ''' Freight-specific shipment data. Coupons, SpecialServicePayments and LineItems are flat
        ''' repeated elements written in array order. Role, CollectTermsType and
        ''' ClientDiscountPercent are written only while their Specified flags are True.
        ''' Reference-typed members left Nothing are omitted.
        ''' </summary>
        Private fedExFreightAccountNumberField As String
        
        Private fedExFreightBillingContactAndAddressField As ContactAndAddress
        
        Private alternateBillingField As Party
        
        Private roleField As FreightShipmentRoleType
        
        ''' <summary>
        ''' An enum cannot be Nothing, so Role is sent only while this is True.
        ''' </summary>
        Private roleFieldSpecified As Boolean
        
        Private collectTermsTypeField As FreightCollectTermsType
        
        ''' <summary>
        ''' CollectTermsType is sent only while this is True.
        ''' </summary>
        Private collectTermsTypeFieldSpecified As Boolean
        
        Private declaredValuePerUnitField As Money
        
        Private declaredValueUnitsField As String
        
        Private liabilityCoverageDetailField As LiabilityCoverageDetail
        
        Private couponsField() As String
        
        Private totalHandlingUnitsField As String
        
        Private clientDiscountPercentField As Decimal
        
        ''' <summary>
        ''' ClientDiscountPercent is a Decimal, so 0 and "not given" can only be told apart through
        ''' this flag. A discount set to 7.5 while this stays False is not sent.
        ''' </summary>
        Private clientDiscountPercentFieldSpecified As Boolean
        
        Private palletWeightField As Weight
        
        Private shipmentDimensionsField As Dimensions
        
        Private commentField As String
        
        Private specialServicePaymentsField() As FreightSpecialServicePayment
        
        Private hazardousMaterialsOfferorField As String
        
        Private lineItemsField() As FreightShipmentLineItem
        
        '''<remarks/>
        Public Property FedExFreightAccountNumber() As String
            Get
                Return Me.fedExFreightAccountNumberField
            End Get
            Set
                Me.fedExFreightAccountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FedExFreightBillingContactAndAddress() As ContactAndAddress
            Get
                Return Me.fedExFreightBillingContactAndAddressField
            End Get
            Set
                Me.fedExFreightBillingContactAndAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AlternateBilling() As Party
            Get
                Return Me.alternateBillingField
            End Get
            Set
                Me.alternateBillingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Role() As FreightShipmentRoleType
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set
                Me.roleFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CollectTermsType() As FreightCollectTermsType
            Get
                Return Me.collectTermsTypeField
            End Get
            Set
                Me.collectTermsTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CollectTermsTypeSpecified() As Boolean
            Get
                Return Me.collectTermsTypeFieldSpecified
            End Get
            Set
                Me.collectTermsTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeclaredValuePerUnit() As Money
            Get
                Return Me.declaredValuePerUnitField
            End Get
            Set
                Me.declaredValuePerUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeclaredValueUnits() As String
            Get
                Return Me.declaredValueUnitsField
            End Get
            Set
                Me.declaredValueUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LiabilityCoverageDetail() As LiabilityCoverageDetail
            Get
                Return Me.liabilityCoverageDetailField
            End Get
            Set
                Me.liabilityCoverageDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Coupons")>  _
        Public Property Coupons() As String()
            Get
                ' Each string becomes its own Coupons element, and the order of the array is kept.
                Return Me.couponsField
            End Get
            Set
                Me.couponsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalHandlingUnits() As String
            Get
                ' Text mapped from nonNegativeInteger, the same rule as Commodity.NumberOfPieces:
                ' zero or more, digits only.
                Return Me.totalHandlingUnitsField
            End Get
            Set
                Me.totalHandlingUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientDiscountPercent() As Decimal
            Get
                Return Me.clientDiscountPercentField
            End Get
            Set
                Me.clientDiscountPercentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClientDiscountPercentSpecified() As Boolean
            Get
                Return Me.clientDiscountPercentFieldSpecified
            End Get
            Set
                Me.clientDiscountPercentFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PalletWeight() As Weight
            Get
                Return Me.palletWeightField
            End Get
            Set
                Me.palletWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipmentDimensions() As Dimensions
            Get
                Return Me.shipmentDimensionsField
            End Get
            Set
                Me.shipmentDimensionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServicePayments")>  _
        Public Property SpecialServicePayments() As FreightSpecialServicePayment()
            Get
                ' One SpecialServicePayments element per entry, in array order.
                Return Me.specialServicePaymentsField
            End Get
            Set
                Me.specialServicePaymentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HazardousMaterialsOfferor() As String
            Get
                Return Me.hazardousMaterialsOfferorField
            End Get
            Set
                Me.hazardousMaterialsOfferorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("LineItems")>  _
        Public Property LineItems() As FreightShipmentLineItem()
            Get
                ' One LineItems element per array entry, with no enclosing element; Nothing sends
                ' none.
                Return Me.lineItemsField
            End Get
            Set
                Me.lineItemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ExpressFreightDetailContact
        
        ''' <summary>
        ''' Name and phone for an express freight contact. Each is written only when not Nothing.
        ''' </summary>
        Private nameField As String
        
        Private phoneField As String
        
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
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ExpressFreightDetail
        
        ''' <summary>
        ''' Express freight options. The two Booleans each use a Specified flag. The two contacts
        ''' are reference types and are omitted when Nothing.
        ''' </summary>
        Private packingListEnclosedField As Boolean
        
        ''' <summary>
        ''' Three states, as with the other Boolean flags. Only flag True together with a value of
        ''' False sends an explicit false.
        ''' </summary>
        Private packingListEnclosedFieldSpecified As Boolean
        
        Private shippersLoadAndCountField As String
        
        Private bookingConfirmationNumberField As String
        
        Private referenceLabelRequestedField As Boolean
        
        ''' <summary>
        ''' ReferenceLabelRequested follows the same three-state rule; assign the value and this
        ''' flag together.
        ''' </summary>
        Private referenceLabelRequestedFieldSpecified As Boolean
        
        Private beforeDeliveryContactField As ExpressFreightDetailContact
        
        ''' <summary>
        ''' This is a separate contact instance from BeforeDeliveryContact, although both have the
        ''' same type.
        ''' </summary>
        Private undeliverableContactField As ExpressFreightDetailContact
        
        '''<remarks/>
        Public Property PackingListEnclosed() As Boolean
            Get
                Return Me.packingListEnclosedField
            End Get
            Set
                Me.packingListEnclosedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingListEnclosedSpecified() As Boolean
            Get
                Return Me.packingListEnclosedFieldSpecified
            End Get
            Set
                Me.packingListEnclosedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ShippersLoadAndCount() As String
            Get
                ' This is text mapped from positiveInteger, so it must be a whole number of 1 or
                ' more. A value of "0" or an empty string does not fit the schema type. Nothing in
                ' this class checks it.
                Return Me.shippersLoadAndCountField
            End Get
            Set
                Me.shippersLoadAndCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BookingConfirmationNumber() As String
            Get
                Return Me.bookingConfirmationNumberField
            End Get
            Set
                Me.bookingConfirmationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferenceLabelRequested() As Boolean
            Get
                Return Me.referenceLabelRequestedField
            End Get
            Set
                Me.referenceLabelRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceLabelRequestedSpecified() As Boolean
            Get
                Return Me.referenceLabelRequestedFieldSpecified
            End Get
            Set
                Me.referenceLabelRequestedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BeforeDeliveryContact() As ExpressFreightDetailContact
            Get
                Return Me.beforeDeliveryContactField
            End Get
            Set
                Me.beforeDeliveryContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UndeliverableContact() As ExpressFreightDetailContact
            Get
                Return Me.undeliverableContactField
            End Get
            Set
                Me.undeliverableContactField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomDeliveryWindowDetail
        
        ''' <summary>
        ''' A requested delivery window. Type, RequestTime and RequestDate are value types with
        ''' Specified flags. RequestRange is a reference type and is simply omitted when Nothing.
        ''' </summary>
        Private typeField As CustomDeliveryWindowType
        
        ''' <summary>
        ''' Type is sent only while this is True.
        ''' </summary>
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' RequestTime and RequestDate share the Date type but are written with different data
        ''' types, time and date. Keep each value in its own member.
        ''' </summary>
        Private requestTimeField As Date
        
        Private requestTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This member has no flag; leaving it Nothing is what keeps the element out.
        ''' </summary>
        Private requestRangeField As DateRange
        
        Private requestDateField As Date
        
        ''' <summary>
        ''' RequestDate is sent only while this is True.
        ''' </summary>
        Private requestDateFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Type() As CustomDeliveryWindowType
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property RequestTime() As Date
            Get
                ' The time data type writes only the time of day. The date part of this value is
                ' ignored, so 09:30 on any day is sent as the same time. RequestDate carries the
                ' day separately.
                Return Me.requestTimeField
            End Get
            Set
                Me.requestTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTimeSpecified() As Boolean
            Get
                ' While this is False, RequestTime is omitted even when a time has been assigned.
                ' Set it True alongside RequestTime whenever a time window is wanted.
                Return Me.requestTimeFieldSpecified
            End Get
            Set
                Me.requestTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestRange() As DateRange
            Get
                Return Me.requestRangeField
            End Get
            Set
                Me.requestRangeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property RequestDate() As Date
            Get
                ' Only the calendar day is written; the time portion is dropped.
                Return Me.requestDateField
            End Get
            Set
                Me.requestDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestDateSpecified() As Boolean
            Get
                Return Me.requestDateFieldSpecified
            End Get
            Set
                Me.requestDateFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
