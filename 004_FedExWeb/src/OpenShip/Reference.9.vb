Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CodAddTransportationChargeBasisType
        
        COD_SURCHARGE
        
        NET_CHARGE
        
        NET_FREIGHT
        
        TOTAL_CUSTOMER_CHARGE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CodAdjustmentType
        
        ''' <summary>
        ''' CHARGES_ADDED is 0 and NONE is 1. An unset field therefore means CHARGES_ADDED, not
        ''' NONE.
        ''' </summary>
        CHARGES_ADDED
        
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CodCollectionType
        
        ''' <summary>
        ''' ANY is 0 and is the value an unset field carries.
        ''' </summary>
        ANY
        
        CASH
        
        COMPANY_CHECK
        
        GUARANTEED_FUNDS
        
        PERSONAL_CHECK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CodReturnReferenceIndicatorType
        
        INVOICE
        
        PO
        
        REFERENCE
        
        TRACKING
    End Enum
    
    ''' <summary>
    ''' XmlSerializer turns these classes into request XML. Each class is written in the schema
    ''' namespace given in its XmlTypeAttribute, so changing that namespace, a class name or a
    ''' property name changes the XML the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class Commodity
        
        ''' <summary>
        ''' Commodity describes one kind of goods in a shipment. Its String, class and array members
        ''' are left out of the XML while they are Nothing.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' NumberOfPieces is text typed as xs:nonNegativeInteger, so it must hold a whole number of
        ''' zero or more, such as "3", and not "2.5" or "-1".
        ''' </summary>
        Private numberOfPiecesField As String
        
        Private descriptionField As String
        
        Private countryOfManufactureField As String
        
        Private harmonizedCodeField As String
        
        Private weightField As Weight
        
        ''' <summary>
        ''' A Decimal can never be Nothing, so QuantitySpecified decides whether Quantity is written
        ''' at all. With the flag False, Quantity is left out whatever it holds. With the flag True
        ''' and Quantity never set, 0 is sent.
        ''' </summary>
        Private quantityField As Decimal
        
        ''' <summary>
        ''' On reading XML, this flag is set True only when a Quantity element was present.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        Private quantityUnitsField As String
        
        Private additionalMeasuresField() As Measure
        
        Private unitPriceField As Money
        
        Private customsValueField As Money
        
        Private exciseConditionsField() As EdtExciseCondition
        
        Private exportLicenseNumberField As String
        
        ''' <summary>
        ''' An expiration date is written only while ExportLicenseExpirationDateSpecified is True.
        ''' Otherwise the default Date value would have to be sent or nothing at all.
        ''' </summary>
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
                ' Setting Quantity does not set QuantitySpecified; set both, or the value is
                ' silently dropped from the request.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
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
                ' Each entry is written as its own AdditionalMeasures element directly inside
                ' Commodity, with no wrapping element. Nothing and an empty array both write none.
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
                ' ExciseConditions follows the same repeated-element rule as AdditionalMeasures:
                ' one ExciseConditions element per entry and no wrapper.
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
                ' DataType "date" writes only year, month and day; any time of day on the value is
                ' dropped and never reaches the service.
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
                ' NaftaDetail is written only when it is not Nothing; none of its members are sent
                ' otherwise.
                Me.naftaDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationType
        
        '''<remarks/>
        INTERNATIONAL_DISTRIBUTION_FREIGHT
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_GROUND_DIRECT_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_GROUND_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_PRIORITY_DISTRIBUTION
        
        '''<remarks/>
        TRANSBORDER_DISTRIBUTION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomDeliveryWindowType
        
        ''' <summary>
        ''' AFTER is 0, so an unset window type reads as AFTER.
        ''' </summary>
        AFTER
        
        BEFORE
        
        BETWEEN
        
        ''' <summary>
        ''' The brackets are needed because On is a Visual Basic keyword. The member is still
        ''' serialized as ON without brackets.
        ''' </summary>
        [ON]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomLabelCoordinateUnits
        
        MILS
        
        PIXELS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomerImageUsageType
        
        LETTER_HEAD
        
        SIGNATURE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomerReferenceType
        
        BILL_OF_LADING
        
        CUSTOMER_REFERENCE
        
        DEPARTMENT_NUMBER
        
        ELECTRONIC_PRODUCT_CODE
        
        INTRACOUNTRY_REGULATORY_REFERENCE
        
        INVOICE_NUMBER
        
        P_O_NUMBER
        
        RMA_ASSOCIATION
        
        SHIPMENT_INTEGRITY
        
        STORE_NUMBER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomerSpecifiedLabelGenerationOptionType
        
        CONTENT_ON_SHIPPING_LABEL_ONLY
        
        CONTENT_ON_SHIPPING_LABEL_PREFERRED
        
        CONTENT_ON_SUPPLEMENTAL_LABEL_ONLY
    End Enum
    
    ''' <summary>
    ''' Customs data for an international shipment. Enum and Boolean members need their Specified
    ''' flags. Arrays write one element per item, and reference members are left out when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomsClearanceDetail
        
        Private brokersField() As BrokerDetail
        
        Private clearanceBrokerageField As ClearanceBrokerageType
        
        Private clearanceBrokerageFieldSpecified As Boolean
        
        Private customsOptionsField As CustomsOptionDetail
        
        Private importerOfRecordField As Party
        
        Private recipientCustomsIdField As RecipientCustomsId
        
        Private dutiesPaymentField As Payment
        
        Private documentContentField As InternationalDocumentContentType
        
        Private documentContentFieldSpecified As Boolean
        
        Private customsValueField As Money
        
        Private freightOnValueField As FreightOnValueType
        
        Private freightOnValueFieldSpecified As Boolean
        
        Private insuranceChargesField As Money
        
        Private partiesToTransactionAreRelatedField As Boolean
        
        Private partiesToTransactionAreRelatedFieldSpecified As Boolean
        
        Private commercialInvoiceField As CommercialInvoice
        
        Private commoditiesField() As Commodity
        
        Private exportDetailField As ExportDetail
        
        Private regulatoryControlsField() As RegulatoryControlType
        
        Private declarationStatementDetailField As CustomsDeclarationStatementDetail
        
        ''' <summary>
        ''' One Brokers element is written per BrokerDetail, in array order. Nothing or an empty
        ''' array sends no brokers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Brokers")>  _
        Public Property Brokers() As BrokerDetail()
            Get
                Return Me.brokersField
            End Get
            Set
                Me.brokersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClearanceBrokerage is sent only while ClearanceBrokerageSpecified is True.
        ''' </summary>
        Public Property ClearanceBrokerage() As ClearanceBrokerageType
            Get
                Return Me.clearanceBrokerageField
            End Get
            Set
                Me.clearanceBrokerageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClearanceBrokerageSpecified() As Boolean
            Get
                Return Me.clearanceBrokerageFieldSpecified
            End Get
            Set
                Me.clearanceBrokerageFieldSpecified = value
            End Set
        End Property
        
        Public Property CustomsOptions() As CustomsOptionDetail
            Get
                Return Me.customsOptionsField
            End Get
            Set
                Me.customsOptionsField = value
            End Set
        End Property
        
        Public Property ImporterOfRecord() As Party
            Get
                Return Me.importerOfRecordField
            End Get
            Set
                Me.importerOfRecordField = value
            End Set
        End Property
        
        Public Property RecipientCustomsId() As RecipientCustomsId
            Get
                Return Me.recipientCustomsIdField
            End Get
            Set
                Me.recipientCustomsIdField = value
            End Set
        End Property
        
        Public Property DutiesPayment() As Payment
            Get
                Return Me.dutiesPaymentField
            End Get
            Set
                Me.dutiesPaymentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DocumentContent is sent only while DocumentContentSpecified is True.
        ''' </summary>
        Public Property DocumentContent() As InternationalDocumentContentType
            Get
                Return Me.documentContentField
            End Get
            Set
                Me.documentContentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentContentSpecified() As Boolean
            Get
                Return Me.documentContentFieldSpecified
            End Get
            Set
                Me.documentContentFieldSpecified = value
            End Set
        End Property
        
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FreightOnValue is sent only while FreightOnValueSpecified is True.
        ''' </summary>
        Public Property FreightOnValue() As FreightOnValueType
            Get
                Return Me.freightOnValueField
            End Get
            Set
                Me.freightOnValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightOnValueSpecified() As Boolean
            Get
                Return Me.freightOnValueFieldSpecified
            End Get
            Set
                Me.freightOnValueFieldSpecified = value
            End Set
        End Property
        
        Public Property InsuranceCharges() As Money
            Get
                Return Me.insuranceChargesField
            End Get
            Set
                Me.insuranceChargesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with ClassProvidedByCustomer, the Specified flag separates "not stated" from an
        ''' explicit false.
        ''' </summary>
        Public Property PartiesToTransactionAreRelated() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedField
            End Get
            Set
                Me.partiesToTransactionAreRelatedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PartiesToTransactionAreRelatedSpecified() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedFieldSpecified
            End Get
            Set
                Me.partiesToTransactionAreRelatedFieldSpecified = value
            End Set
        End Property
        
        Public Property CommercialInvoice() As CommercialInvoice
            Get
                Return Me.commercialInvoiceField
            End Get
            Set
                Me.commercialInvoiceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One Commodities element is written per item, in array order. The getter returns the
        ''' stored array, not a copy.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Commodities")>  _
        Public Property Commodities() As Commodity()
            Get
                Return Me.commoditiesField
            End Get
            Set
                Me.commoditiesField = value
            End Set
        End Property
        
        Public Property ExportDetail() As ExportDetail
            Get
                Return Me.exportDetailField
            End Get
            Set
                Me.exportDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An enum array has no Specified flag, so every item is written as its own
        ''' RegulatoryControls element. An integer cast into RegulatoryControlType that is not a
        ''' defined member makes serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RegulatoryControls")>  _
        Public Property RegulatoryControls() As RegulatoryControlType()
            Get
                Return Me.regulatoryControlsField
            End Get
            Set
                Me.regulatoryControlsField = value
            End Set
        End Property
        
        Public Property DeclarationStatementDetail() As CustomsDeclarationStatementDetail
            Get
                Return Me.declarationStatementDetailField
            End Get
            Set
                Me.declarationStatementDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomsDeclarationStatementType
        
        NAFTA_LOW_VALUE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomsRoleType
        
        EXPORTER
        
        IMPORTER
        
        LEGAL_AGENT
        
        PRODUCER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DangerousGoodsAccessibilityType
        
        ACCESSIBLE
        
        INACCESSIBLE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DangerousGoodsPackingOptionType
        
        OVERPACK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DayOfWeekType
        
        ''' <summary>
        ''' Members are in alphabetical order, so the numbers do not line up with System.DayOfWeek.
        ''' Casting DayOfWeek.Friday (5) gives TUE, and Sunday (0) gives FRI. Convert by name
        ''' instead.
        ''' </summary>
        FRI
        
        MON
        
        SAT
        
        SUN
        
        THU
        
        TUE
        
        WED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DestinationControlStatementType
        
        DEPARTMENT_OF_COMMERCE
        
        DEPARTMENT_OF_STATE
    End Enum
    
    ''' <summary>
    ''' Length, width and height in one unit. The three numbers are strings carrying whole
    ''' non-negative values, and Units applies to all three.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Dimensions
        
        Private lengthField As String
        
        Private widthField As String
        
        Private heightField As String
        
        Private unitsField As LinearUnits
        
        ''' <summary>
        ''' Length, Width and Height follow the same digits-only rule as TotalHandlingUnits. Each
        ''' one is dropped on its own when Nothing, so a partly filled Dimensions is sent exactly as
        ''' given.
        ''' </summary>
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
        
        ''' <summary>
        ''' Units has no Specified flag, so it is written on every Dimensions, even one with no
        ''' lengths set. If it is never assigned, it carries the enum's zero value rather than being
        ''' left out.
        ''' </summary>
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DocTabContentType
        
        BARCODED
        
        CUSTOM
        
        MINIMUM
        
        STANDARD
        
        ''' <summary>
        ''' ZONE001 is sent exactly as spelled, zeros included.
        ''' </summary>
        ZONE001
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DocTabZoneJustificationType
        
        ''' <summary>
        ''' LEFT is 0, so an unset justification reads as LEFT.
        ''' </summary>
        LEFT
        
        RIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DocumentFormatOptionType
        
        ''' <summary>
        ''' This is a different type from EmailOptionType even though both have a member with this
        ''' name. Here it is 0, but in EmailOptionType it is 1. An integer cast between the two
        ''' types gives SUPPRESS_ACCESS_EMAILS.
        ''' </summary>
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DropoffType
        
        BUSINESS_SERVICE_CENTER
        
        DROP_BOX
        
        REGULAR_PICKUP
        
        REQUEST_COURIER
        
        ''' <summary>
        ''' The brackets only escape the identifier. The value is written as STATION.
        ''' </summary>
        [STATION]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EMailNotificationAggregationType
        
        PER_PACKAGE
        
        PER_SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EMailNotificationEventType
        
        ON_DELIVERY
        
        ON_EXCEPTION
        
        ON_SHIPMENT
        
        ON_TENDER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EMailNotificationFormatType
        
        HTML
        
        TEXT
        
        WIRELESS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EMailNotificationRecipientType
        
        BROKER
        
        OTHER
        
        RECIPIENT
        
        SHIPPER
        
        THIRD_PARTY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EdtRequestType
        
        ''' <summary>
        ''' ALL is 0, so a field left unset asks for ALL rather than NONE.
        ''' </summary>
        ALL
        
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EdtTaxType
        
        ADDITIONAL_TAXES
        
        CONSULAR_INVOICE_FEE
        
        CUSTOMS_SURCHARGES
        
        DUTY
        
        EXCISE_TAX
        
        FOREIGN_EXCHANGE_TAX
        
        GENERAL_SALES_TAX
        
        IMPORT_LICENSE_FEE
        
        INTERNAL_ADDITIONAL_TAXES
        
        INTERNAL_SENSITIVE_PRODUCTS_TAX
        
        OTHER
        
        SENSITIVE_PRODUCTS_TAX
        
        STAMP_TAX
        
        STATISTICAL_TAX
        
        TRANSPORT_FACILITIES_TAX
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EmailOptionType
        
        SUPPRESS_ACCESS_EMAILS
        
        ''' <summary>
        ''' This is 1 here but 0 in DocumentFormatOptionType. Convert between the two by name, not
        ''' by number.
        ''' </summary>
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FedExLocationType
        
        FEDEX_EXPRESS_STATION
        
        FEDEX_FACILITY
        
        FEDEX_FREIGHT_SERVICE_CENTER
        
        FEDEX_GROUND_TERMINAL
        
        FEDEX_HOME_DELIVERY_STATION
        
        FEDEX_OFFICE
        
        FEDEX_SHIPSITE
        
        FEDEX_SMART_POST_HUB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightBaseChargeCalculationType
        
        BEYOND
        
        LINE_ITEMS
        
        UNIT_PRICING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightChargeBasisType
        
        ''' <summary>
        ''' CWT is 0 and is the unset value.
        ''' </summary>
        CWT
        
        FLAT
        
        MINIMUM
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightClassType
        
        ''' <summary>
        ''' Declaration order follows the digits in the names, with zero padding keeping them
        ''' aligned. The numbers therefore rise with them, from CLASS_050 = 0 to CLASS_500 = 17, and
        ''' comparing values compares along that order.
        ''' </summary>
        CLASS_050
        
        CLASS_055
        
        CLASS_060
        
        CLASS_065
        
        CLASS_070
        
        ''' <summary>
        ''' There is no XmlEnum here, so the text on the wire is CLASS_077_5 exactly, unlike the
        ''' dotted LabelStockType names.
        ''' </summary>
        CLASS_077_5
        
        CLASS_085
        
        CLASS_092_5
        
        CLASS_100
        
        CLASS_110
        
        CLASS_125
        
        CLASS_150
        
        CLASS_175
        
        CLASS_200
        
        CLASS_250
        
        CLASS_300
        
        CLASS_400
        
        CLASS_500
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightCollectTermsType
        
        ''' <summary>
        ''' NON_RECOURSE_SHIPPER_SIGNED is 0. An unset field therefore carries it rather than
        ''' STANDARD.
        ''' </summary>
        NON_RECOURSE_SHIPPER_SIGNED
        
        ''' <summary>
        ''' The brackets only escape the name. It is written as STANDARD.
        ''' </summary>
        [STANDARD]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightGuaranteeType
        
        GUARANTEED_DATE
        
        GUARANTEED_MORNING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightRateQuoteType
        
        ''' <summary>
        ''' AUTOMATED is 0 and is the unset value.
        ''' </summary>
        AUTOMATED
        
        MANUAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightShipmentRoleType
        
        ''' <summary>
        ''' CONSIGNEE is 0, so an unset role reads as CONSIGNEE.
        ''' </summary>
        CONSIGNEE
        
        SHIPPER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum GroundDeliveryEligibilityType
        
        ALTERNATE_DAY_SERVICE
        
        CARTAGE_AGENT_DELIVERY
        
        SATURDAY_DELIVERY
        
        USPS_DELIVERY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityAttributeType
        
        NOT_SUBJECT_TO_REGULATIONS
        
        PLACARDED_VEHICLE_REQUIRED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityDescriptionProcessingOptionType
        
        INCLUDE_SPECIAL_PROVISIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityLabelTextOptionType
        
        ''' <summary>
        ''' APPEND is 0, so an unset option reads as APPEND rather than STANDARD.
        ''' </summary>
        APPEND
        
        OVERRIDE
        
        ''' <summary>
        ''' The brackets only escape the name. The member is written as STANDARD.
        ''' </summary>
        [STANDARD]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityOptionType
        
        BATTERY
        
        HAZARDOUS_MATERIALS
        
        LIMITED_QUANTITIES_COMMODITIES
        
        ORM_D
        
        REPORTABLE_QUANTITIES
        
        SMALL_QUANTITY_EXCEPTION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityPackingGroupType
        
        ''' <summary>
        ''' Default is a Visual Basic keyword, so the brackets are needed. This member is 0, so an
        ''' unset packing group comes out as DEFAULT on the wire.
        ''' </summary>
        [DEFAULT]
        
        ''' <summary>
        ''' I, II and III are 1, 2 and 3. Their numbers match the Roman numerals only because
        ''' DEFAULT takes 0.
        ''' </summary>
        I
        
        II
        
        III
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityQuantityType
        
        ''' <summary>
        ''' GROSS is 0 and is what an unset quantity type carries.
        ''' </summary>
        GROSS
        
        NET
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityRegulationType
        
        ''' <summary>
        ''' ADR is 0, so an unset regulation type reads as ADR.
        ''' </summary>
        ADR
        
        DOT
        
        IATA
        
        ORMD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousContainerPackingType
        
        ALL_PACKED_IN_ONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HomeDeliveryPremiumType
        
        APPOINTMENT
        
        DATE_CERTAIN
        
        EVENING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ImageId
        
        '''<remarks/>
        IMAGE_1
        
        '''<remarks/>
        IMAGE_2
        
        '''<remarks/>
        IMAGE_3
        
        '''<remarks/>
        IMAGE_4
        
        '''<remarks/>
        IMAGE_5
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum InternationalControlledExportType
        
        ''' <summary>
        ''' DEA_036 keeps its leading zero as written, because the member name is the text sent.
        ''' </summary>
        DEA_036
        
        DEA_236
        
        DEA_486
        
        DSP_05
        
        DSP_61
        
        DSP_73
        
        DSP_85
        
        DSP_94
        
        DSP_LICENSE_AGREEMENT
        
        FROM_FOREIGN_TRADE_ZONE
        
        WAREHOUSE_WITHDRAWAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelFormatType
        
        ''' <summary>
        ''' COMMON2D has no underscore, unlike BinaryBarcodeType.COMMON_2D. The two texts differ on
        ''' the wire.
        ''' </summary>
        COMMON2D
        
        FEDEX_FREIGHT_STRAIGHT_BILL_OF_LADING
        
        LABEL_DATA_ONLY
        
        VICS_BILL_OF_LADING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelMaskableDataType
        
        CUSTOMS_VALUE
        
        DUTIES_AND_TAXES_PAYOR_ACCOUNT_NUMBER
        
        SECONDARY_BARCODE
        
        SHIPPER_ACCOUNT_NUMBER
        
        TERMS_AND_CONDITIONS
        
        TRANSPORTATION_CHARGES_PAYOR_ACCOUNT_NUMBER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelOrderType
        
        ''' <summary>
        ''' SHIPPING_LABEL_FIRST is 0 and is the unset order.
        ''' </summary>
        SHIPPING_LABEL_FIRST
        
        SHIPPING_LABEL_LAST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelPrintingOrientationType
        
        ''' <summary>
        ''' BOTTOM_EDGE_OF_TEXT_FIRST is 0, so an unset orientation reads as that, not
        ''' TOP_EDGE_OF_TEXT_FIRST.
        ''' </summary>
        BOTTOM_EDGE_OF_TEXT_FIRST
        
        TOP_EDGE_OF_TEXT_FIRST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelRotationType
        
        ''' <summary>
        ''' LEFT is 0 and NONE is 1. A field never set therefore asks for a LEFT rotation rather
        ''' than NONE.
        ''' </summary>
        LEFT
        
        ''' <summary>
        ''' The brackets only escape the name. It is still written as NONE.
        ''' </summary>
        [NONE]
        
        RIGHT
        
        UPSIDE_DOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelStockType
        
        ''' <summary>
        ''' A dot cannot appear in a Visual Basic identifier. Members whose wire text has a dot
        ''' therefore use a dot-free name plus XmlEnum carrying the real text. PAPER_4X6 is 0 and is
        ''' the unset stock.
        ''' </summary>
        PAPER_4X6
        
        PAPER_4X8
        
        PAPER_4X9
        
        PAPER_6X4
        
        '''<remarks/>
        <XmlEnum("PAPER_7X4.75")>  _
        PAPER_7X475
        
        '''<remarks/>
        <XmlEnum("PAPER_8.5X11_BOTTOM_HALF_LABEL")>  _
        PAPER_85X11_BOTTOM_HALF_LABEL
        
        '''<remarks/>
        <XmlEnum("PAPER_8.5X11_TOP_HALF_LABEL")>  _
        PAPER_85X11_TOP_HALF_LABEL
        
        ''' <summary>
        ''' For the XmlEnum members above, the attribute text is what gets sent and read. Renaming
        ''' the identifier is invisible on the wire, but editing the attribute string changes the
        ''' value.
        ''' </summary>
        PAPER_LETTER
        
        ''' <summary>
        ''' STOCK_4X6 and PAPER_4X6 are separate members and separate wire values.
        ''' </summary>
        STOCK_4X6
        
        '''<remarks/>
        <XmlEnum("STOCK_4X6.75_LEADING_DOC_TAB")>  _
        STOCK_4X675_LEADING_DOC_TAB
        
        '''<remarks/>
        <XmlEnum("STOCK_4X6.75_TRAILING_DOC_TAB")>  _
        STOCK_4X675_TRAILING_DOC_TAB
        
        STOCK_4X8
        
        ''' <summary>
        ''' No XmlEnum is needed here because the name has no dot. Compare the 4X6.75 members just
        ''' above.
        ''' </summary>
        STOCK_4X9_LEADING_DOC_TAB
        
        STOCK_4X9_TRAILING_DOC_TAB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LiabilityCoverageType
        
        ''' <summary>
        ''' New is a Visual Basic keyword, hence the brackets. The member is 0 and is written as
        ''' NEW.
        ''' </summary>
        [NEW]
        
        USED_OR_RECONDITIONED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LinearUnits
        
        ''' <summary>
        ''' CM is 0, so an unset unit reads as centimetres, not inches.
        ''' </summary>
        CM
        
        ''' <summary>
        ''' In is a Visual Basic keyword, hence the brackets. The member is written as IN.
        ''' </summary>
        [IN]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum MinimumChargeType
        
        ''' <summary>
        ''' CUSTOMER is 0 and is the unset value.
        ''' </summary>
        CUSTOMER
        
        CUSTOMER_FREIGHT_WEIGHT
        
        EARNED_DISCOUNT
        
        MIXED
        
        RATE_SCALE
    End Enum
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class Money
        
        ''' <summary>
        ''' Currency is a plain string. If it is left Nothing its element is omitted, while Amount
        ''' is still written.
        ''' </summary>
        Private currencyField As String
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so every Money object writes an Amount. An Amount of 0
        ''' cannot be told apart from one never assigned.
        ''' </summary>
        Private amountField As Decimal
        
        '''<remarks/>
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaNetCostMethodCode
        
        ''' <summary>
        ''' NC is 0 and NO is 1. Both texts are sent exactly as the member names.
        ''' </summary>
        NC
        
        NO
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaPreferenceCriterionCode
        
        ''' <summary>
        ''' The single letters are the wire text. A is 0 and is the unset value.
        ''' </summary>
        A
        
        B
        
        C
        
        D
        
        E
        
        F
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaProducerDeterminationCode
        
        ''' <summary>
        ''' NO_1 is 0 and YES is 3. An unset field therefore carries NO_1.
        ''' </summary>
        NO_1
        
        NO_2
        
        NO_3
        
        YES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NotificationSeverityType
        
        '''<remarks/>
        [ERROR]
        
        '''<remarks/>
        FAILURE
        
        '''<remarks/>
        NOTE
        
        '''<remarks/>
        SUCCESS
        
        '''<remarks/>
        WARNING
    End Enum
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class Payment
        
        ''' <summary>
        ''' PaymentType has no Specified flag and is always written. Payor is left out when Nothing.
        ''' </summary>
        Private paymentTypeField As PaymentType
        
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PickupDetail
        
        ''' <summary>
        ''' ReadyDateTime and LatestPickupDateTime carry no DataType, so they go out as xs:dateTime
        ''' with the time of day. The offset follows DateTime.Kind: Utc writes a trailing Z, Local
        ''' writes the machine's offset such as -05:00, and Unspecified writes no offset.
        ''' </summary>
        Private readyDateTimeField As Date
        
        ''' <summary>
        ''' Each Date here is sent only while its Specified flag is True. Otherwise the default Date
        ''' value would be the only thing that could be sent for an unset pickup time.
        ''' </summary>
        Private readyDateTimeFieldSpecified As Boolean
        
        Private latestPickupDateTimeField As Date
        
        Private latestPickupDateTimeFieldSpecified As Boolean
        
        Private courierInstructionsField As String
        
        ''' <summary>
        ''' RequestType and RequestSource are enums, so they too are left out unless their Specified
        ''' flag is set.
        ''' </summary>
        Private requestTypeField As PickupRequestType
        
        Private requestTypeFieldSpecified As Boolean
        
        Private requestSourceField As PickupRequestSourceType
        
        Private requestSourceFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property ReadyDateTime() As Date
            Get
                Return Me.readyDateTimeField
            End Get
            Set
                ' Setting ReadyDateTime does not set ReadyDateTimeSpecified.
                Me.readyDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReadyDateTimeSpecified() As Boolean
            Get
                Return Me.readyDateTimeFieldSpecified
            End Get
            Set
                Me.readyDateTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LatestPickupDateTime() As Date
            Get
                Return Me.latestPickupDateTimeField
            End Get
            Set
                ' Setting LatestPickupDateTime does not set LatestPickupDateTimeSpecified.
                Me.latestPickupDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LatestPickupDateTimeSpecified() As Boolean
            Get
                Return Me.latestPickupDateTimeFieldSpecified
            End Get
            Set
                Me.latestPickupDateTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CourierInstructions() As String
            Get
                Return Me.courierInstructionsField
            End Get
            Set
                Me.courierInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestType() As PickupRequestType
            Get
                Return Me.requestTypeField
            End Get
            Set
                Me.requestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTypeSpecified() As Boolean
            Get
                Return Me.requestTypeFieldSpecified
            End Get
            Set
                Me.requestTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestSource() As PickupRequestSourceType
            Get
                Return Me.requestSourceField
            End Get
            Set
                Me.requestSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestSourceSpecified() As Boolean
            Get
                Return Me.requestSourceFieldSpecified
            End Get
            Set
                Me.requestSourceFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RatedWeightMethod
        
        '''<remarks/>
        ACTUAL
        
        '''<remarks/>
        AVERAGE_PACKAGE_WEIGHT_MINIMUM
        
        '''<remarks/>
        BALLOON
        
        '''<remarks/>
        DEFAULT_WEIGHT_APPLIED
        
        '''<remarks/>
        [DIM]
        
        '''<remarks/>
        FREIGHT_MINIMUM
        
        '''<remarks/>
        MIXED
        
        '''<remarks/>
        OVERSIZE
        
        '''<remarks/>
        OVERSIZE_1
        
        '''<remarks/>
        OVERSIZE_2
        
        '''<remarks/>
        OVERSIZE_3
        
        '''<remarks/>
        PACKAGING_MINIMUM
        
        '''<remarks/>
        WEIGHT_BREAK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RebateType
        
        '''<remarks/>
        BONUS
        
        '''<remarks/>
        EARNED
        
        '''<remarks/>
        OTHER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RecommendedDocumentType
        
        '''<remarks/>
        ANTIQUE_STATEMENT_EUROPEAN_UNION
        
        '''<remarks/>
        ANTIQUE_STATEMENT_UNITED_STATES
        
        '''<remarks/>
        ASSEMBLER_DECLARATION
        
        '''<remarks/>
        BEARING_WORKSHEET
        
        '''<remarks/>
        CERTIFICATE_OF_SHIPMENTS_TO_SYRIA
        
        '''<remarks/>
        COMMERCIAL_INVOICE_FOR_THE_CARIBBEAN_COMMON_MARKET
        
        '''<remarks/>
        CONIFEROUS_SOLID_WOOD_PACKAGING_MATERIAL_TO_THE_PEOPLES_REPUBLIC_OF_CHINA
        
        '''<remarks/>
        DECLARATION_FOR_FREE_ENTRY_OF_RETURNED_AMERICAN_PRODUCTS
        
        '''<remarks/>
        DECLARATION_OF_BIOLOGICAL_STANDARDS
        
        '''<remarks/>
        DECLARATION_OF_IMPORTED_ELECTRONIC_PRODUCTS_SUBJECT_TO_RADIATION_CONTROL_STANDARD
        
        '''<remarks/>
        ELECTRONIC_INTEGRATED_CIRCUIT_WORKSHEET
        
        '''<remarks/>
        FILM_AND_VIDEO_CERTIFICATE
        
        '''<remarks/>
        INTERIM_FOOTWEAR_INVOICE
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_CANADA_ENGLISH
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_CANADA_FRENCH
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_SPANISH
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_UNITED_STATES
        
        '''<remarks/>
        PACKING_LIST
        
        '''<remarks/>
        PRINTED_CIRCUIT_BOARD_WORKSHEET
        
        '''<remarks/>
        REPAIRED_WATCH_BREAKOUT_WORKSHEET
        
        '''<remarks/>
        STATEMENT_REGARDING_THE_IMPORT_OF_RADIO_FREQUENCY_DEVICES
        
        '''<remarks/>
        TOXIC_SUBSTANCES_CONTROL_ACT
        
        '''<remarks/>
        UNITED_STATES_CARIBBEAN_BASIN_TRADE_PARTNERSHIP_ACT_CERTIFICATE_OF_ORIGIN_NON_TEXTILES
        
        '''<remarks/>
        UNITED_STATES_CARIBBEAN_BASIN_TRADE_PARTNERSHIP_ACT_CERTIFICATE_OF_ORIGIN_TEXTILES
        
        '''<remarks/>
        UNITED_STATES_NEW_WATCH_WORKSHEET
        
        '''<remarks/>
        UNITED_STATES_WATCH_REPAIR_DECLARATION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RegulatoryLabelType
        
        '''<remarks/>
        ALCOHOL_SHIPMENT_LABEL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RelativeVerticalPositionType
        
        '''<remarks/>
        ABOVE
        
        '''<remarks/>
        BELOW
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RequestedShippingDocumentType
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        CUSTOMER_SPECIFIED_LABELS
        
        '''<remarks/>
        CUSTOM_PACKAGE_DOCUMENT
        
        '''<remarks/>
        CUSTOM_SHIPMENT_DOCUMENT
        
        '''<remarks/>
        DANGEROUS_GOODS_SHIPPERS_DECLARATION
        
        '''<remarks/>
        EXPORT_DECLARATION
        
        '''<remarks/>
        FREIGHT_ADDRESS_LABEL
        
        '''<remarks/>
        GENERAL_AGENCY_AGREEMENT
        
        '''<remarks/>
        LABEL
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        OP_900
        
        '''<remarks/>
        PRO_FORMA_INVOICE
        
        '''<remarks/>
        RETURN_INSTRUCTIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ReturnEMailAllowedSpecialServiceType
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ReturnType
        
        '''<remarks/>
        FEDEX_TAG
        
        '''<remarks/>
        PENDING
        
        '''<remarks/>
        PRINT_RETURN_LABEL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ReturnedRateType
        
        '''<remarks/>
        INCENTIVE
        
        '''<remarks/>
        PAYOR_ACCOUNT_PACKAGE
        
        '''<remarks/>
        PAYOR_ACCOUNT_SHIPMENT
        
        '''<remarks/>
        PAYOR_LIST_PACKAGE
        
        '''<remarks/>
        PAYOR_LIST_SHIPMENT
        
        '''<remarks/>
        PREFERRED_ACCOUNT_PACKAGE
        
        '''<remarks/>
        PREFERRED_ACCOUNT_SHIPMENT
        
        '''<remarks/>
        PREFERRED_LIST_PACKAGE
        
        '''<remarks/>
        PREFERRED_LIST_SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ReturnedShippingDocumentType
        
        '''<remarks/>
        AUXILIARY_LABEL
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COD_AND_DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN_2_D_BARCODE
        
        '''<remarks/>
        COD_AND_DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN_LABEL
        
        '''<remarks/>
        COD_RETURN_2_D_BARCODE
        
        '''<remarks/>
        COD_RETURN_LABEL
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        CUSTOM_PACKAGE_DOCUMENT
        
        '''<remarks/>
        CUSTOM_SHIPMENT_DOCUMENT
        
        '''<remarks/>
        DANGEROUS_GOODS_SHIPPERS_DECLARATION
        
        '''<remarks/>
        DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN_2_D_BARCODE
        
        '''<remarks/>
        DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN_LABEL
        
        '''<remarks/>
        ETD_LABEL
        
        '''<remarks/>
        EXPORT_DECLARATION
        
        '''<remarks/>
        FREIGHT_ADDRESS_LABEL
        
        '''<remarks/>
        GENERAL_AGENCY_AGREEMENT
        
        '''<remarks/>
        GROUND_BARCODE
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        OP_900
        
        '''<remarks/>
        OUTBOUND_2_D_BARCODE
        
        '''<remarks/>
        OUTBOUND_LABEL
        
        '''<remarks/>
        PRO_FORMA_INVOICE
        
        '''<remarks/>
        RECIPIENT_ADDRESS_BARCODE
        
        '''<remarks/>
        RECIPIENT_POSTAL_BARCODE
        
        '''<remarks/>
        RETURN_INSTRUCTIONS
        
        '''<remarks/>
        TERMS_AND_CONDITIONS
        
        '''<remarks/>
        USPS_BARCODE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RotationType
        
        '''<remarks/>
        LEFT
        
        '''<remarks/>
        NONE
        
        '''<remarks/>
        RIGHT
        
        '''<remarks/>
        UPSIDE_DOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SecondaryBarcodeType
        
        '''<remarks/>
        COMMON_2D
        
        '''<remarks/>
        NONE
        
        '''<remarks/>
        SSCC_18
        
        '''<remarks/>
        USPS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ServiceType
        
        '''<remarks/>
        EUROPE_FIRST_INTERNATIONAL_PRIORITY
        
        '''<remarks/>
        FEDEX_1_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_2_DAY
        
        '''<remarks/>
        FEDEX_2_DAY_AM
        
        '''<remarks/>
        FEDEX_2_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_3_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_DISTANCE_DEFERRED
        
        '''<remarks/>
        FEDEX_EXPRESS_SAVER
        
        '''<remarks/>
        FEDEX_FIRST_FREIGHT
        
        '''<remarks/>
        FEDEX_FREIGHT_ECONOMY
        
        '''<remarks/>
        FEDEX_FREIGHT_PRIORITY
        
        '''<remarks/>
        FEDEX_GROUND
        
        '''<remarks/>
        FEDEX_NEXT_DAY_AFTERNOON
        
        '''<remarks/>
        FEDEX_NEXT_DAY_EARLY_MORNING
        
        '''<remarks/>
        FEDEX_NEXT_DAY_END_OF_DAY
        
        '''<remarks/>
        FEDEX_NEXT_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_NEXT_DAY_MID_MORNING
        
        '''<remarks/>
        FIRST_OVERNIGHT
        
        '''<remarks/>
        GROUND_HOME_DELIVERY
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY_FREIGHT
        
        '''<remarks/>
        INTERNATIONAL_FIRST
        
        '''<remarks/>
        INTERNATIONAL_PRIORITY
        
        '''<remarks/>
        INTERNATIONAL_PRIORITY_FREIGHT
        
        '''<remarks/>
        PRIORITY_OVERNIGHT
        
        '''<remarks/>
        SAME_DAY
        
        '''<remarks/>
        SAME_DAY_CITY
        
        '''<remarks/>
        SMART_POST
        
        '''<remarks/>
        STANDARD_OVERNIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShipmentSpecialServiceType
        
        '''<remarks/>
        BROKER_SELECT_OPTION
        
        '''<remarks/>
        CALL_BEFORE_DELIVERY
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        CUSTOM_DELIVERY_WINDOW
        
        '''<remarks/>
        DANGEROUS_GOODS
        
        '''<remarks/>
        DELIVERY_ON_INVOICE_ACCEPTANCE
        
        '''<remarks/>
        DO_NOT_BREAK_DOWN_PALLETS
        
        '''<remarks/>
        DO_NOT_STACK_PALLETS
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        EAST_COAST_SPECIAL
        
        '''<remarks/>
        ELECTRONIC_TRADE_DOCUMENTS
        
        '''<remarks/>
        EMAIL_NOTIFICATION
        
        '''<remarks/>
        EXTREME_LENGTH
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FOOD
        
        '''<remarks/>
        FREIGHT_GUARANTEE
        
        '''<remarks/>
        FREIGHT_TO_COLLECT
        
        '''<remarks/>
        FUTURE_DAY_SHIPMENT
        
        '''<remarks/>
        HOLD_AT_LOCATION
        
        '''<remarks/>
        HOME_DELIVERY_PREMIUM
        
        '''<remarks/>
        INSIDE_DELIVERY
        
        '''<remarks/>
        INSIDE_PICKUP
        
        '''<remarks/>
        INTERNATIONAL_CONTROLLED_EXPORT_SERVICE
        
        '''<remarks/>
        INTERNATIONAL_TRAFFIC_IN_ARMS_REGULATIONS
        
        '''<remarks/>
        LIFTGATE_DELIVERY
        
        '''<remarks/>
        LIFTGATE_PICKUP
        
        '''<remarks/>
        LIMITED_ACCESS_DELIVERY
        
        '''<remarks/>
        LIMITED_ACCESS_PICKUP
        
        '''<remarks/>
        PENDING_SHIPMENT
        
        '''<remarks/>
        PHARMACY_DELIVERY
        
        '''<remarks/>
        POISON
        
        '''<remarks/>
        PROTECTION_FROM_FREEZING
        
        '''<remarks/>
        RETURNS_CLEARANCE
        
        '''<remarks/>
        RETURN_SHIPMENT
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
        
        '''<remarks/>
        TOP_LOAD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShippingDocumentDispositionType
        
        '''<remarks/>
        CONFIRMED
        
        '''<remarks/>
        DEFERRED_RETURNED
        
        '''<remarks/>
        DEFERRED_STORED
        
        '''<remarks/>
        EMAILED
        
        '''<remarks/>
        QUEUED
        
        '''<remarks/>
        RETURNED
        
        '''<remarks/>
        STORED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShippingDocumentEMailGroupingType
        
        '''<remarks/>
        BY_RECIPIENT
        
        '''<remarks/>
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShippingDocumentGroupingType
        
        '''<remarks/>
        CONSOLIDATED_BY_DOCUMENT_TYPE
        
        '''<remarks/>
        INDIVIDUAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShippingDocumentSpecification

        ''' <summary>
        ''' Requested document types go out as repeated ShippingDocumentTypes elements. Each detail
        ''' object below is written only when it is not Nothing, and nothing in this class links a
        ''' listed type to its detail.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType

        Private certificateOfOriginField As CertificateOfOriginDetail

        Private commercialInvoiceDetailField As CommercialInvoiceDetail

        ''' <summary>
        ''' Package and shipment custom documents share the CustomDocumentDetail type but go to
        ''' differently named elements. Assigning an array to the wrong property sends it under the
        ''' wrong element.
        ''' </summary>
        Private customPackageDocumentDetailField() As CustomDocumentDetail

        Private customShipmentDocumentDetailField() As CustomDocumentDetail

        Private exportDeclarationDetailField As ExportDeclarationDetail

        Private generalAgencyAgreementDetailField As GeneralAgencyAgreementDetail

        Private naftaCertificateOfOriginDetailField As NaftaCertificateOfOriginDetail

        Private op900DetailField As Op900Detail

        Private dangerousGoodsShippersDeclarationDetailField As DangerousGoodsShippersDeclarationDetail

        Private freightAddressLabelDetailField As FreightAddressLabelDetail

        Private returnInstructionsDetailField As ReturnInstructionsDetail

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShippingDocumentTypes")>
        Public Property ShippingDocumentTypes() As RequestedShippingDocumentType()
            Get
                Return Me.shippingDocumentTypesField
            End Get
            Set(ByVal value As RequestedShippingDocumentType())
                Me.shippingDocumentTypesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CertificateOfOrigin() As CertificateOfOriginDetail
            Get
                Return Me.certificateOfOriginField
            End Get
            Set(ByVal value As CertificateOfOriginDetail)
                Me.certificateOfOriginField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CommercialInvoiceDetail() As CommercialInvoiceDetail
            Get
                Return Me.commercialInvoiceDetailField
            End Get
            Set(ByVal value As CommercialInvoiceDetail)
                Me.commercialInvoiceDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomPackageDocumentDetail")>
        Public Property CustomPackageDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customPackageDocumentDetailField
            End Get
            Set(ByVal value As CustomDocumentDetail())
                Me.customPackageDocumentDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomShipmentDocumentDetail")>
        Public Property CustomShipmentDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customShipmentDocumentDetailField
            End Get
            Set(ByVal value As CustomDocumentDetail())
                Me.customShipmentDocumentDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExportDeclarationDetail() As ExportDeclarationDetail
            Get
                Return Me.exportDeclarationDetailField
            End Get
            Set(ByVal value As ExportDeclarationDetail)
                Me.exportDeclarationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GeneralAgencyAgreementDetail() As GeneralAgencyAgreementDetail
            Get
                Return Me.generalAgencyAgreementDetailField
            End Get
            Set(ByVal value As GeneralAgencyAgreementDetail)
                Me.generalAgencyAgreementDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NaftaCertificateOfOriginDetail() As NaftaCertificateOfOriginDetail
            Get
                Return Me.naftaCertificateOfOriginDetailField
            End Get
            Set(ByVal value As NaftaCertificateOfOriginDetail)
                Me.naftaCertificateOfOriginDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Op900Detail() As Op900Detail
            Get
                Return Me.op900DetailField
            End Get
            Set(ByVal value As Op900Detail)
                Me.op900DetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DangerousGoodsShippersDeclarationDetail() As DangerousGoodsShippersDeclarationDetail
            Get
                Return Me.dangerousGoodsShippersDeclarationDetailField
            End Get
            Set(ByVal value As DangerousGoodsShippersDeclarationDetail)
                Me.dangerousGoodsShippersDeclarationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FreightAddressLabelDetail() As FreightAddressLabelDetail
            Get
                Return Me.freightAddressLabelDetailField
            End Get
            Set(ByVal value As FreightAddressLabelDetail)
                Me.freightAddressLabelDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReturnInstructionsDetail() As ReturnInstructionsDetail
            Get
                Return Me.returnInstructionsDetailField
            End Get
            Set(ByVal value As ReturnInstructionsDetail)
                Me.returnInstructionsDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class SmartPostShipmentDetail
        
        ''' <summary>
        ''' ProcessingOptionsRequested carries only XmlArrayItemAttribute, so it is wrapped. It is
        ''' written as one ProcessingOptionsRequested element holding one Options element per entry.
        ''' </summary>
        Private processingOptionsRequestedField() As SmartPostShipmentProcessingOptionType
        
        ''' <summary>
        ''' Indicia and AncillaryEndorsement are enums and are written only while their Specified
        ''' flags are True.
        ''' </summary>
        Private indiciaField As SmartPostIndiciaType
        
        Private indiciaFieldSpecified As Boolean
        
        Private ancillaryEndorsementField As SmartPostAncillaryEndorsementType
        
        Private ancillaryEndorsementFieldSpecified As Boolean
        
        ''' <summary>
        ''' HubId and CustomerManifestId are written whenever they are not Nothing; this class puts
        ''' no format on them.
        ''' </summary>
        Private hubIdField As String
        
        Private customerManifestIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property ProcessingOptionsRequested() As SmartPostShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsRequestedField
            End Get
            Set
                Me.processingOptionsRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Indicia() As SmartPostIndiciaType
            Get
                Return Me.indiciaField
            End Get
            Set
                ' Setting Indicia does not set IndiciaSpecified.
                Me.indiciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IndiciaSpecified() As Boolean
            Get
                Return Me.indiciaFieldSpecified
            End Get
            Set
                Me.indiciaFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AncillaryEndorsement() As SmartPostAncillaryEndorsementType
            Get
                Return Me.ancillaryEndorsementField
            End Get
            Set
                ' Setting AncillaryEndorsement does not set AncillaryEndorsementSpecified.
                Me.ancillaryEndorsementField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AncillaryEndorsementSpecified() As Boolean
            Get
                Return Me.ancillaryEndorsementFieldSpecified
            End Get
            Set
                Me.ancillaryEndorsementFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HubId() As String
            Get
                Return Me.hubIdField
            End Get
            Set
                Me.hubIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerManifestId() As String
            Get
                Return Me.customerManifestIdField
            End Get
            Set
                Me.customerManifestIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class Weight
        
        ''' <summary>
        ''' Units has no Specified flag and is always written, as the enum default if not set.
        ''' </summary>
        Private unitsField As WeightUnits
        
        ''' <summary>
        ''' Value is always written too, so a Weight with only Units assigned sends a Value of 0.
        ''' </summary>
        Private valueField As Decimal
        
        '''<remarks/>
        Public Property Units() As WeightUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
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
    End Class
    
    ''' <summary>
    ''' A broker and the kind of brokerage it handles. With TypeSpecified False, the broker is sent
    ''' without a type.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BrokerDetail
        
        Private typeField As BrokerType
        
        Private typeFieldSpecified As Boolean
        
        Private brokerField As Party
        
        Public Property Type() As BrokerType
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CertificateOfOriginDetail

        ''' <summary>
        ''' This class names its format property DocumentFormat, while CommercialInvoiceDetail names
        ''' it Format. The element names differ in the same way.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat

        ''' <summary>
        ''' Each usage becomes its own CustomerImageUsages element, with no wrapper.
        ''' </summary>
        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.documentFormatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ClearanceBrokerageType
        
        BROKER_INCLUSIVE
        
        BROKER_INCLUSIVE_NON_RESIDENT_IMPORTER
        
        BROKER_SELECT
        
        BROKER_SELECT_NON_RESIDENT_IMPORTER
        
        BROKER_UNASSIGNED
    End Enum
    
    ''' <summary>
    ''' Commercial invoice data. Money members are sent whenever they are not Nothing, and Purpose
    ''' and the tax charge type need their Specified flags. Nothing here checks the amounts against
    ''' each other or against the customs value.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CommercialInvoice
        
        Private commentsField() As String
        
        Private freightChargeField As Money
        
        Private taxesOrMiscellaneousChargeField As Money
        
        Private taxesOrMiscellaneousChargeTypeField As TaxesOrMiscellaneousChargeType
        
        Private taxesOrMiscellaneousChargeTypeFieldSpecified As Boolean
        
        Private packingCostsField As Money
        
        Private handlingCostsField As Money
        
        Private specialInstructionsField As String
        
        Private declarationStatementField As String
        
        Private paymentTermsField As String
        
        Private purposeField As PurposeOfShipmentType
        
        Private purposeFieldSpecified As Boolean
        
        Private customerReferencesField() As CustomerReference
        
        Private originatorNameField As String
        
        Private termsOfSaleField As String
        
        ''' <summary>
        ''' Each string becomes its own Comments element, in array order. Nothing or an empty array
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Comments")>  _
        Public Property Comments() As String()
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        Public Property FreightCharge() As Money
            Get
                Return Me.freightChargeField
            End Get
            Set
                Me.freightChargeField = value
            End Set
        End Property
        
        Public Property TaxesOrMiscellaneousCharge() As Money
            Get
                Return Me.taxesOrMiscellaneousChargeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is sent only while TaxesOrMiscellaneousChargeTypeSpecified is True.
        ''' TaxesOrMiscellaneousCharge is sent whenever it is not Nothing, whether or not this type
        ''' is given.
        ''' </summary>
        Public Property TaxesOrMiscellaneousChargeType() As TaxesOrMiscellaneousChargeType
            Get
                Return Me.taxesOrMiscellaneousChargeTypeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxesOrMiscellaneousChargeTypeSpecified() As Boolean
            Get
                Return Me.taxesOrMiscellaneousChargeTypeFieldSpecified
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property PackingCosts() As Money
            Get
                Return Me.packingCostsField
            End Get
            Set
                Me.packingCostsField = value
            End Set
        End Property
        
        Public Property HandlingCosts() As Money
            Get
                Return Me.handlingCostsField
            End Get
            Set
                Me.handlingCostsField = value
            End Set
        End Property
        
        Public Property SpecialInstructions() As String
            Get
                Return Me.specialInstructionsField
            End Get
            Set
                Me.specialInstructionsField = value
            End Set
        End Property
        
        Public Property DeclarationStatement() As String
            Get
                Return Me.declarationStatementField
            End Get
            Set
                Me.declarationStatementField = value
            End Set
        End Property
        
        Public Property PaymentTerms() As String
            Get
                Return Me.paymentTermsField
            End Get
            Set
                Me.paymentTermsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Purpose is sent only while PurposeSpecified is True.
        ''' </summary>
        Public Property Purpose() As PurposeOfShipmentType
            Get
                Return Me.purposeField
            End Get
            Set
                Me.purposeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PurposeSpecified() As Boolean
            Get
                Return Me.purposeFieldSpecified
            End Get
            Set
                Me.purposeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' One CustomerReferences element is written per item, in array order. The getter returns
        ''' the stored array, not a copy.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property
        
        Public Property OriginatorName() As String
            Get
                Return Me.originatorNameField
            End Get
            Set
                Me.originatorNameField = value
            End Set
        End Property
        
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CommercialInvoiceDetail

        ''' <summary>
        ''' Same content as CertificateOfOriginDetail, but the format element here is named Format.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomDocumentDetail

        ''' <summary>
        ''' Describes one custom document. Its layout can come from CustomContent, which reuses
        ''' CustomLabelDetail and so follows the same list and coordinate rules.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        Private labelPrintingOrientationField As LabelPrintingOrientationType

        ''' <summary>
        ''' LabelPrintingOrientation is written only while this flag is True.
        ''' </summary>
        Private labelPrintingOrientationFieldSpecified As Boolean

        Private labelRotationField As LabelRotationType

        ''' <summary>
        ''' LabelRotation is written only while this flag is True.
        ''' </summary>
        Private labelRotationFieldSpecified As Boolean

        Private specificationIdField As String

        Private customDocumentIdentifierField As String

        Private docTabContentField As DocTabContent

        ''' <summary>
        ''' CustomContent is left out when Nothing.
        ''' </summary>
        Private customContentField As CustomLabelDetail


        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set(ByVal value As LabelPrintingOrientationType)
                Me.labelPrintingOrientationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set(ByVal value As LabelRotationType)
                Me.labelRotationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.labelRotationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecificationId() As String
            Get
                Return Me.specificationIdField
            End Get
            Set(ByVal value As String)
                Me.specificationIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set(ByVal value As String)
                Me.customDocumentIdentifierField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set(ByVal value As DocTabContent)
                Me.docTabContentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set(ByVal value As CustomLabelDetail)
                Me.customContentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A customs option and free text describing it. Type is sent only while TypeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomsOptionDetail
        
        Private typeField As CustomsOptionType
        
        Private typeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Public Property Type() As CustomsOptionType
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
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ExportDeclarationDetail

        ''' <summary>
        ''' Same shape as CertificateOfOriginDetail, with the format element also named
        ''' DocumentFormat.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.documentFormatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightOnValueType
        
        ''' <summary>
        ''' CARRIER_RISK is 0 and is what an unset field holds.
        ''' </summary>
        CARRIER_RISK
        
        OWN_RISK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GeneralAgencyAgreementDetail

        ''' <summary>
        ''' Holds only the document format. If Format is Nothing, an empty
        ''' GeneralAgencyAgreementDetail element is written.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum InternationalDocumentContentType
        
        ''' <summary>
        ''' DERIVED is 0 and is the unset value.
        ''' </summary>
        DERIVED
        
        DOCUMENTS_ONLY
        
        NON_DOCUMENTS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class Measure
        
        ''' <summary>
        ''' Measure is one extra quantity for a commodity. Quantity is written with invariant
        ''' culture, so 2.5 goes out as "2.5" on any machine.
        ''' </summary>
        Private quantityField As Decimal
        
        ''' <summary>
        ''' With QuantitySpecified False only Units is written, and a Measure with Units Nothing as
        ''' well becomes an empty element.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        Private unitsField As String
        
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
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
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
    Public Class NaftaCertificateOfOriginDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' BlanketPeriod and SignatureContact are each left out when Nothing.
        ''' </summary>
        Private blanketPeriodField As DateRange

        Private importerSpecificationField As NaftaImporterSpecificationType

        ''' <summary>
        ''' ImporterSpecification is written only while this flag is True.
        ''' </summary>
        Private importerSpecificationFieldSpecified As Boolean

        Private signatureContactField As Contact

        Private producerSpecificationField As NaftaProducerSpecificationType

        ''' <summary>
        ''' ProducerSpecification is written only while this flag is True.
        ''' </summary>
        Private producerSpecificationFieldSpecified As Boolean

        ''' <summary>
        ''' Each producer becomes its own Producers element, with no wrapper.
        ''' </summary>
        Private producersField() As NaftaProducer

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BlanketPeriod() As DateRange
            Get
                Return Me.blanketPeriodField
            End Get
            Set(ByVal value As DateRange)
                Me.blanketPeriodField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ImporterSpecification() As NaftaImporterSpecificationType
            Get
                Return Me.importerSpecificationField
            End Get
            Set(ByVal value As NaftaImporterSpecificationType)
                Me.importerSpecificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ImporterSpecificationSpecified() As Boolean
            Get
                Return Me.importerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.importerSpecificationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SignatureContact() As Contact
            Get
                Return Me.signatureContactField
            End Get
            Set(ByVal value As Contact)
                Me.signatureContactField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProducerSpecification() As NaftaProducerSpecificationType
            Get
                Return Me.producerSpecificationField
            End Get
            Set(ByVal value As NaftaProducerSpecificationType)
                Me.producerSpecificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ProducerSpecificationSpecified() As Boolean
            Get
                Return Me.producerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.producerSpecificationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Producers")>
        Public Property Producers() As NaftaProducer()
            Get
                Return Me.producersField
            End Get
            Set(ByVal value As NaftaProducer())
                Me.producersField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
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
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class Payor
        
        ''' <summary>
        ''' ResponsibleParty is a full Party. Its AccountNumber is set apart from
        ''' Shipper.AccountNumber, even when both hold the same number.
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
    
    ''' <summary>
    ''' A recipient's customs identifier. Value is sent as plain text, and Type only while
    ''' TypeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RecipientCustomsId
        
        Private typeField As RecipientCustomsIdType
        
        Private typeFieldSpecified As Boolean
        
        Private valueField As String
        
        Public Property Type() As RecipientCustomsIdType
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RegulatoryControlType
        
        '''<remarks/>
        EU_CIRCULATION
        
        '''<remarks/>
        FOOD_OR_PERISHABLE
        
        '''<remarks/>
        NAFTA
        
        '''<remarks/>
        NOT_APPLICABLE_FOR_LOW_CUSTOMS_VALUE_EXCEPTION
    End Enum
    
    ''' <summary>
    ''' Format plus optional free text. CustomText is omitted when it is Nothing and written empty
    ''' when it is "".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomsOptionType
        
        COURTESY_RETURN_LABEL
        
        EXHIBITION_TRADE_SHOW
        
        FAULTY_ITEM
        
        FOLLOWING_REPAIR
        
        FOR_REPAIR
        
        ITEM_FOR_LOAN
        
        OTHER
        
        REJECTED
        
        REPLACEMENT
        
        TRIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaImporterSpecificationType
        
        ''' <summary>
        ''' IMPORTER_OF_RECORD is 0 and is the unset value. UNKNOWN is 2, not 0.
        ''' </summary>
        IMPORTER_OF_RECORD
        
        RECIPIENT
        
        UNKNOWN
        
        VARIOUS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class NaftaProducer

        ''' <summary>
        ''' Both members are optional and are left out when Nothing.
        ''' </summary>
        Private idField As String

        Private producerField As Party

        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Producer() As Party
            Get
                Return Me.producerField
            End Get
            Set(ByVal value As Party)
                Me.producerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaProducerSpecificationType
        
        ''' <summary>
        ''' AVAILABLE_UPON_REQUEST is 0 and UNKNOWN is 4. An unset field therefore does not mean
        ''' UNKNOWN.
        ''' </summary>
        AVAILABLE_UPON_REQUEST
        
        MULTIPLE_SPECIFIED
        
        SAME
        
        SINGLE_SPECIFIED
        
        UNKNOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RecipientCustomsIdType
        
        '''<remarks/>
        COMPANY
        
        '''<remarks/>
        INDIVIDUAL
        
        '''<remarks/>
        PASSPORT
    End Enum
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NetExplosiveClassificationType
        
        '''<remarks/>
        NET_EXPLOSIVE_CONTENT
        
        '''<remarks/>
        NET_EXPLOSIVE_MASS
        
        '''<remarks/>
        NET_EXPLOSIVE_QUANTITY
        
        '''<remarks/>
        NET_EXPLOSIVE_WEIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum OversizeClassType
        
        '''<remarks/>
        OVERSIZE_1
        
        '''<remarks/>
        OVERSIZE_2
        
        '''<remarks/>
        OVERSIZE_3
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PackageSpecialServiceType
        
        '''<remarks/>
        ALCOHOL
        
        '''<remarks/>
        APPOINTMENT_DELIVERY
        
        '''<remarks/>
        BATTERY
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        DANGEROUS_GOODS
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        NON_STANDARD_CONTAINER
        
        '''<remarks/>
        PIECE_COUNT_VERIFICATION
        
        '''<remarks/>
        PRIORITY_ALERT
        
        '''<remarks/>
        SIGNATURE_OPTION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PackagingType
        
        '''<remarks/>
        FEDEX_10KG_BOX
        
        '''<remarks/>
        FEDEX_25KG_BOX
        
        '''<remarks/>
        FEDEX_BOX
        
        '''<remarks/>
        FEDEX_ENVELOPE
        
        '''<remarks/>
        FEDEX_EXTRA_LARGE_BOX
        
        '''<remarks/>
        FEDEX_LARGE_BOX
        
        '''<remarks/>
        FEDEX_MEDIUM_BOX
        
        '''<remarks/>
        FEDEX_PAK
        
        '''<remarks/>
        FEDEX_SMALL_BOX
        
        '''<remarks/>
        FEDEX_TUBE
        
        '''<remarks/>
        YOUR_PACKAGING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PageQuadrantType
        
        '''<remarks/>
        BOTTOM_LEFT
        
        '''<remarks/>
        BOTTOM_RIGHT
        
        '''<remarks/>
        TOP_LEFT
        
        '''<remarks/>
        TOP_RIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PaymentType
        
        '''<remarks/>
        ACCOUNT
        
        '''<remarks/>
        COLLECT
        
        '''<remarks/>
        RECIPIENT
        
        '''<remarks/>
        SENDER
        
        '''<remarks/>
        THIRD_PARTY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PendingShipmentProcessingOptionType
        
        '''<remarks/>
        ALLOW_MODIFICATIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PendingShipmentType
        
        '''<remarks/>
        EMAIL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PhysicalFormType
        
        '''<remarks/>
        GAS
        
        '''<remarks/>
        LIQUID
        
        '''<remarks/>
        SOLID
        
        '''<remarks/>
        SPECIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PhysicalPackagingType
        
        '''<remarks/>
        BAG
        
        '''<remarks/>
        BARREL
        
        '''<remarks/>
        BASKET
        
        '''<remarks/>
        BOX
        
        '''<remarks/>
        BUCKET
        
        '''<remarks/>
        BUNDLE
        
        '''<remarks/>
        CARTON
        
        '''<remarks/>
        [CASE]
        
        '''<remarks/>
        CONTAINER
        
        '''<remarks/>
        CRATE
        
        '''<remarks/>
        CYLINDER
        
        '''<remarks/>
        DRUM
        
        '''<remarks/>
        ENVELOPE
        
        '''<remarks/>
        HAMPER
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PAIL
        
        '''<remarks/>
        PALLET
        
        '''<remarks/>
        PIECE
        
        '''<remarks/>
        REEL
        
        '''<remarks/>
        ROLL
        
        '''<remarks/>
        SKID
        
        '''<remarks/>
        TANK
        
        '''<remarks/>
        TUBE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PickupRequestSourceType
        
        '''<remarks/>
        AUTOMATION
        
        '''<remarks/>
        CUSTOMER_SERVICE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PickupRequestType
        
        '''<remarks/>
        FUTURE_DAY
        
        '''<remarks/>
        SAME_DAY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PricingCodeType
        
        '''<remarks/>
        ACTUAL
        
        '''<remarks/>
        ALTERNATE
        
        '''<remarks/>
        BASE
        
        '''<remarks/>
        HUNDREDWEIGHT
        
        '''<remarks/>
        HUNDREDWEIGHT_ALTERNATE
        
        '''<remarks/>
        INTERNATIONAL_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY_SERVICE
        
        '''<remarks/>
        LTL_FREIGHT
        
        '''<remarks/>
        PACKAGE
        
        '''<remarks/>
        SHIPMENT
        
        '''<remarks/>
        SHIPMENT_FIVE_POUND_OPTIONAL
        
        '''<remarks/>
        SHIPMENT_OPTIONAL
        
        '''<remarks/>
        SPECIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PrintedReferenceType
        
        '''<remarks/>
        BILL_OF_LADING
        
        '''<remarks/>
        CONSIGNEE_ID_NUMBER
        
        '''<remarks/>
        INTERLINE_PRO_NUMBER
        
        '''<remarks/>
        PO_NUMBER
        
        '''<remarks/>
        SHIPPER_ID_NUMBER
        
        '''<remarks/>
        SHIPPER_ID1_NUMBER
        
        '''<remarks/>
        SHIPPER_ID2_NUMBER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PriorityAlertEnhancementType
        
        '''<remarks/>
        PRIORITY_ALERT_PLUS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PurposeOfShipmentType
        
        '''<remarks/>
        GIFT
        
        '''<remarks/>
        NOT_SOLD
        
        '''<remarks/>
        PERSONAL_EFFECTS
        
        '''<remarks/>
        REPAIR_AND_RETURN
        
        '''<remarks/>
        SAMPLE
        
        '''<remarks/>
        SOLD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RadioactiveContainerClassType
        
        '''<remarks/>
        EXCEPTED_PACKAGE
        
        '''<remarks/>
        INDUSTRIAL_IP1
        
        '''<remarks/>
        INDUSTRIAL_IP2
        
        '''<remarks/>
        INDUSTRIAL_IP3
        
        '''<remarks/>
        TYPE_A
        
        '''<remarks/>
        TYPE_B_M
        
        '''<remarks/>
        TYPE_B_U
        
        '''<remarks/>
        TYPE_C
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RadioactiveLabelType
        
        '''<remarks/>
        III_YELLOW
        
        '''<remarks/>
        II_YELLOW
        
        '''<remarks/>
        I_WHITE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RadioactivityUnitOfMeasure
        
        '''<remarks/>
        BQ
        
        '''<remarks/>
        GBQ
        
        '''<remarks/>
        KBQ
        
        '''<remarks/>
        MBQ
        
        '''<remarks/>
        PBQ
        
        '''<remarks/>
        TBQ
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateDimensionalDivisorType
        
        '''<remarks/>
        COUNTRY
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PRODUCT
        
        '''<remarks/>
        WAIVED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateDiscountType
        
        '''<remarks/>
        BONUS
        
        '''<remarks/>
        COUPON
        
        '''<remarks/>
        EARNED
        
        '''<remarks/>
        INCENTIVE
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        VOLUME
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateElementBasisType
        
        '''<remarks/>
        BASE_CHARGE
        
        '''<remarks/>
        NET_CHARGE
        
        '''<remarks/>
        NET_CHARGE_EXCLUDING_TAXES
        
        '''<remarks/>
        NET_FREIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateRequestType
        
        '''<remarks/>
        LIST
        
        '''<remarks/>
        NONE
        
        '''<remarks/>
        PREFERRED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateTypeBasisType
        
        '''<remarks/>
        ACCOUNT
        
        '''<remarks/>
        LIST
    End Enum
    
End Namespace
