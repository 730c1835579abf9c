Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateOne_v15
    
    ''' <summary>
    ''' Commodity describes one kind of goods in a shipment, and it is sent inside
    ''' CustomsClearanceDetail.Commodities. The XmlType namespace decides the namespace of every
    ''' element this class writes, so changing it changes what the service receives. Serializable
    ''' lets binary formatters copy the private fields, including the Specified flags.
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code")
    ''' keeps Visual Studio from opening the file in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Commodity
        
        ''' <summary>
        ''' Reference-typed fields start as Nothing. XmlSerializer writes no element for a member
        ''' that is Nothing, so any field left unset is simply absent from the request.
        ''' XmlSerializer writes elements in member order, so moving a property moves its element
        ''' within the sequence.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' NumberOfPieces is a String because its XML type is xsd:nonNegativeInteger, which has no
        ''' upper bound. The text is written as given, so it should be plain digits such as "4",
        ''' never "-1" or "4.0".
        ''' </summary>
        Private numberOfPiecesField As String
        
        Private descriptionField As String
        
        Private countryOfManufactureField As String
        
        Private harmonizedCodeField As String
        
        Private weightField As Weight
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so only QuantitySpecified decides whether Quantity is sent.
        ''' </summary>
        Private quantityField As Decimal
        
        ''' <summary>
        ''' The setters never touch this flag. Setting Quantity to 5 alone sends nothing. Setting
        ''' the flag to True without a quantity sends 0.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        Private quantityUnitsField As String
        
        ''' <summary>
        ''' Each array item becomes its own AdditionalMeasures element directly under Commodity,
        ''' with no wrapping element. A Nothing array and an empty array both write nothing.
        ''' </summary>
        Private additionalMeasuresField() As Measure
        
        Private unitPriceField As Money
        
        Private customsValueField As Money
        
        ''' <summary>
        ''' Like AdditionalMeasures, each condition is written as a separate ExciseConditions
        ''' element with no wrapper.
        ''' </summary>
        Private exciseConditionsField() As EdtExciseCondition
        
        Private exportLicenseNumberField As String
        
        ''' <summary>
        ''' The xsd:date type writes only the calendar date; the time of day in this DateTime is
        ''' dropped.
        ''' </summary>
        Private exportLicenseExpirationDateField As System.DateTime
        
        ''' <summary>
        ''' If this flag is True but no date was assigned, the field still holds DateTime.MinValue,
        ''' and that value is written.
        ''' </summary>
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
                ' This setter leaves QuantitySpecified unchanged; set the flag as well, or the
                ' value is dropped on serialization.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the
                ' "<member>Specified" naming convention. When reading XML, it sets the flag to
                ' True if the element was present.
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
        Public Property ExportLicenseExpirationDate() As System.DateTime
            Get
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CommercialInvoice
        
        ''' <summary>
        ''' CommercialInvoice holds the invoice-level charges and statements sent with
        ''' CustomsClearanceDetail. Each entry in Comments becomes its own Comments element with no
        ''' wrapper, so two strings give two sibling elements.
        ''' </summary>
        Private commentsField() As String
        
        Private freightChargeField As Money
        
        Private taxesOrMiscellaneousChargeField As Money
        
        ''' <summary>
        ''' An enum field that was never assigned holds its zero value. That value would be written
        ''' as a real choice if TaxesOrMiscellaneousChargeTypeSpecified were True, so set the enum
        ''' and the flag together.
        ''' </summary>
        Private taxesOrMiscellaneousChargeTypeField As TaxesOrMiscellaneousChargeType
        
        Private taxesOrMiscellaneousChargeTypeFieldSpecified As Boolean
        
        Private packingCostsField As Money
        
        Private handlingCostsField As Money
        
        Private specialInstructionsField As String
        
        Private declarationStatementField As String
        
        Private paymentTermsField As String
        
        ''' <summary>
        ''' Purpose follows the same rule: without PurposeSpecified set to True, no Purpose element
        ''' is written, whatever the field holds.
        ''' </summary>
        Private purposeField As PurposeOfShipmentType
        
        Private purposeFieldSpecified As Boolean
        
        Private originatorNameField As String
        
        Private termsOfSaleField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Comments")>  _
        Public Property Comments() As String()
            Get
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
                ' Assigning the type does not set TaxesOrMiscellaneousChargeTypeSpecified.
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
                ' Assigning Purpose does not set PurposeSpecified.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class RecipientCustomsId
        
        ''' <summary>
        ''' RecipientCustomsId pairs an optional enum Type with a String Value. Type is written only
        ''' when TypeSpecified is True. Value is written only when it is not Nothing, so either part
        ''' can appear without the other.
        ''' </summary>
        Private typeField As RecipientCustomsIdType
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomsOptionDetail
        
        ''' <summary>
        ''' CustomsOptionDetail has the same optional-enum pattern. Description alone can be sent
        ''' with TypeSpecified left False.
        ''' </summary>
        Private typeField As CustomsOptionType
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class BrokerDetail
        
        ''' <summary>
        ''' BrokerDetail pairs a broker role with a Party. Instances go into
        ''' CustomsClearanceDetail.Brokers, one Brokers element each.
        ''' </summary>
        Private typeField As BrokerType
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomsClearanceDetail
        
        ''' <summary>
        ''' CustomsClearanceDetail collects everything about customs for one shipment: brokers,
        ''' importer, duties payment, values, invoice and commodities. Each array property in this
        ''' class is written as repeated elements named by its XmlElement attribute, with no
        ''' wrapper.
        ''' </summary>
        Private brokersField() As BrokerDetail
        
        ''' <summary>
        ''' ClearanceBrokerage is written only when ClearanceBrokerageSpecified is True.
        ''' </summary>
        Private clearanceBrokerageField As ClearanceBrokerageType
        
        Private clearanceBrokerageFieldSpecified As Boolean
        
        Private customsOptionsField As CustomsOptionDetail
        
        Private importerOfRecordField As Party
        
        Private recipientCustomsIdField As RecipientCustomsId
        
        ''' <summary>
        ''' DutiesPayment uses the same Payment type as other charges. The payor is reached through
        ''' Payment.Payor.ResponsibleParty.
        ''' </summary>
        Private dutiesPaymentField As Payment
        
        ''' <summary>
        ''' DocumentContent and FreightOnValue are enums with their own Specified flags. Each is
        ''' left out unless its flag is True.
        ''' </summary>
        Private documentContentField As InternationalDocumentContentType
        
        Private documentContentFieldSpecified As Boolean
        
        Private customsValueField As Money
        
        Private freightOnValueField As FreightOnValueType
        
        Private freightOnValueFieldSpecified As Boolean
        
        Private insuranceChargesField As Money
        
        ''' <summary>
        ''' With its flag, this Boolean has three states. If the flag is False, the element is left
        ''' out. If the flag is True and the value is False, an explicit false is sent, which is not
        ''' the same as leaving it out.
        ''' </summary>
        Private partiesToTransactionAreRelatedField As Boolean
        
        Private partiesToTransactionAreRelatedFieldSpecified As Boolean
        
        Private commercialInvoiceField As CommercialInvoice
        
        ''' <summary>
        ''' Commodities are written in array order, one Commodities element per item.
        ''' </summary>
        Private commoditiesField() As Commodity
        
        Private exportDetailField As ExportDetail
        
        ''' <summary>
        ''' Each RegulatoryControlType value becomes its own RegulatoryControls element holding the
        ''' enum's XML name. An empty array writes nothing.
        ''' </summary>
        Private regulatoryControlsField() As RegulatoryControlType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Brokers")>  _
        Public Property Brokers() As BrokerDetail()
            Get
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Payment
        
        ''' <summary>
        ''' Payment carries who pays and how. PaymentType is written only when PaymentTypeSpecified
        ''' is True. Payor is written whenever it is not Nothing.
        ''' </summary>
        Private paymentTypeField As PaymentType
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Payor
        
        ''' <summary>
        ''' Payor wraps a single Party. A Payor whose ResponsibleParty is Nothing is still written,
        ''' as an empty Payor element. Leaving Payment.Payor as Nothing writes no Payor element at
        ''' all.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class Volume
        
        ''' <summary>
        ''' Volume has two independently optional value-type members. A Volume with ValueSpecified
        ''' True and UnitsSpecified False sends a number with no unit. A Volume with both flags
        ''' False writes an empty Volume element.
        ''' </summary>
        Private unitsField As VolumeUnits
        
        Private unitsFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes Decimal values in invariant form, so 12.5 is sent as "12.5"
        ''' whatever the thread culture is.
        ''' </summary>
        Private valueField As Decimal
        
        ''' <summary>
        ''' Assigning Value does not set this flag; without it, the number is not sent.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightShipmentLineItem
        
        ''' <summary>
        ''' FreightShipmentLineItem describes one freight line: its class, packaging, description,
        ''' weight, dimensions and volume. FreightClass and Packaging are enums that are written
        ''' only when their Specified flags are True.
        ''' </summary>
        Private freightClassField As FreightClassType
        
        Private freightClassFieldSpecified As Boolean
        
        Private packagingField As PhysicalPackagingType
        
        Private packagingFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private weightField As Weight
        
        ''' <summary>
        ''' Dimensions and Volume are separate members, and the code does not link them; both can be
        ''' sent, or neither.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightSpecialServicePayment
        
        ''' <summary>
        ''' FreightSpecialServicePayment names a special service and the role that pays for it. Its
        ''' PaymentType property is a FreightShipmentRoleType, not the PaymentType enum used by
        ''' Payment, so values cannot be assigned from one to the other.
        ''' </summary>
        Private specialServiceField As ShipmentSpecialServiceType
        
        Private specialServiceFieldSpecified As Boolean
        
        Private paymentTypeField As FreightShipmentRoleType
        
        ''' <summary>
        ''' Each of the two enums here has its own flag, and one can be sent without the other.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class LiabilityCoverageDetail
        
        ''' <summary>
        ''' LiabilityCoverageDetail has an optional CoverageType enum, written only when
        ''' CoverageTypeSpecified is True, and a CoverageAmount that is written whenever it is not
        ''' Nothing.
        ''' </summary>
        Private coverageTypeField As LiabilityCoverageType
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class FreightShipmentDetail
        
        ''' <summary>
        ''' FreightShipmentDetail holds the freight-specific part of a rate request: account,
        ''' billing, role, collect terms, declared value, coverage, discounts, pallet data,
        ''' special-service payments and line items.
        ''' </summary>
        Private fedExFreightAccountNumberField As String
        
        Private fedExFreightBillingContactAndAddressField As ContactAndAddress
        
        Private alternateBillingField As Party
        
        ''' <summary>
        ''' Role and CollectTermsType are enums with zero defaults. Each is sent only when its
        ''' Specified flag is True.
        ''' </summary>
        Private roleField As FreightShipmentRoleType
        
        Private roleFieldSpecified As Boolean
        
        Private collectTermsTypeField As FreightCollectTermsType
        
        Private collectTermsTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' DeclaredValuePerUnit and DeclaredValueUnits are separate members, and nothing here keeps
        ''' them consistent.
        ''' </summary>
        Private declaredValuePerUnitField As Money
        
        Private declaredValueUnitsField As String
        
        Private liabilityCoverageDetailField As LiabilityCoverageDetail
        
        ''' <summary>
        ''' Each coupon string becomes its own Coupons element with no wrapper, in array order.
        ''' </summary>
        Private couponsField() As String
        
        ''' <summary>
        ''' TotalHandlingUnits is a String typed as xsd:nonNegativeInteger. It is written as given,
        ''' so it should hold digits only, for example "3".
        ''' </summary>
        Private totalHandlingUnitsField As String
        
        ''' <summary>
        ''' This Decimal is written only when ClientDiscountPercentSpecified is True, in invariant
        ''' form such as "10.5".
        ''' </summary>
        Private clientDiscountPercentField As Decimal
        
        Private clientDiscountPercentFieldSpecified As Boolean
        
        Private palletWeightField As Weight
        
        Private shipmentDimensionsField As Dimensions
        
        Private commentField As String
        
        ''' <summary>
        ''' Each FreightSpecialServicePayment becomes its own SpecialServicePayments element.
        ''' </summary>
        Private specialServicePaymentsField() As FreightSpecialServicePayment
        
        Private hazardousMaterialsOfferorField As String
        
        ''' <summary>
        ''' Line items are written in array order as repeated LineItems elements. A Nothing array
        ''' and an empty array both send no line items.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ExpressFreightDetailContact
        
        ''' <summary>
        ''' ExpressFreightDetailContact is a name and phone pair. Both are optional strings that are
        ''' left out when Nothing.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class ExpressFreightDetail
        
        ''' <summary>
        ''' ExpressFreightDetail holds the express-freight options. Its two Booleans are three-state
        ''' through their Specified flags: if a flag is False, that element is left out entirely.
        ''' </summary>
        Private packingListEnclosedField As Boolean
        
        Private packingListEnclosedFieldSpecified As Boolean
        
        ''' <summary>
        ''' ShippersLoadAndCount is a String typed as xsd:positiveInteger, so the smallest valid
        ''' text is "1"; "0" is outside the type.
        ''' </summary>
        Private shippersLoadAndCountField As String
        
        Private bookingConfirmationNumberField As String
        
        ''' <summary>
        ''' If ReferenceLabelRequestedSpecified is False, nothing is sent even when this field is
        ''' True.
        ''' </summary>
        Private referenceLabelRequestedField As Boolean
        
        Private referenceLabelRequestedFieldSpecified As Boolean
        
        ''' <summary>
        ''' The two contact members share one type but are written as separate elements. Either can
        ''' be Nothing.
        ''' </summary>
        Private beforeDeliveryContactField As ExpressFreightDetailContact
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Class CustomDeliveryWindowDetail
        
        ''' <summary>
        ''' CustomDeliveryWindowDetail describes a requested delivery window. It can carry a time, a
        ''' date range and a single date, and each part is optional on its own.
        ''' </summary>
        Private typeField As CustomDeliveryWindowType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The xsd:time type writes only the time of day; the date part of this DateTime is not
        ''' sent.
        ''' </summary>
        Private requestTimeField As System.DateTime
        
        ''' <summary>
        ''' The time is sent only when RequestTimeSpecified is True. The setter below does not set
        ''' the flag.
        ''' </summary>
        Private requestTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' RequestRange is a reference type, so it is sent whenever it is not Nothing, with no
        ''' Specified flag.
        ''' </summary>
        Private requestRangeField As DateRange
        
        ''' <summary>
        ''' The xsd:date type writes only the calendar date, and the time of day is dropped. The
        ''' date is written only when RequestDateSpecified is True.
        ''' </summary>
        Private requestDateField As System.DateTime
        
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
        Public Property RequestTime() As System.DateTime
            Get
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
        Public Property RequestDate() As System.DateTime
            Get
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
