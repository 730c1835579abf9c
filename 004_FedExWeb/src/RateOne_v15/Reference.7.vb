Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateOne_v15
    
    ''' <summary>
    ''' Maps to the ClientDetail type. AccountNumber, MeterNumber and IntegratorId are written as
    ''' plain element text and are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ClientDetail
        
        Private accountNumberField As String
        
        Private meterNumberField As String
        
        Private integratorIdField As String
        
        ''' <summary>
        ''' Region is an enum, so it is sent only when RegionSpecified is True.
        ''' </summary>
        Private regionField As ExpressRegionCode
        
        Private regionFieldSpecified As Boolean
        
        Private localizationField As Localization
        
        '''<remarks/>
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MeterNumber() As String
            Get
                Return Me.meterNumberField
            End Get
            Set
                Me.meterNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IntegratorId() As String
            Get
                Return Me.integratorIdField
            End Get
            Set
                Me.integratorIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Region() As ExpressRegionCode
            Get
                Return Me.regionField
            End Get
            Set
                Me.regionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegionSpecified() As Boolean
            Get
                Return Me.regionFieldSpecified
            End Get
            Set
                Me.regionFieldSpecified = value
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
    
    ''' <summary>
    ''' Maps to the ConsolidationKey type. All three members are optional in the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ConsolidationKey
        
        ''' <summary>
        ''' Type is sent only when TypeSpecified is True. The enum's default value would otherwise
        ''' be indistinguishable from a real choice.
        ''' </summary>
        Private typeField As ConsolidationType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Index is free text. It is omitted when Nothing.
        ''' </summary>
        Private indexField As String
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day. Any time of day is dropped on send and
        ''' comes back as midnight on read.
        ''' </summary>
        Private dateField As Date
        
        ''' <summary>
        ''' DateSpecified must be True for the date to be sent. A reply without a Date element
        ''' leaves it False.
        ''' </summary>
        Private dateFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Type() As ConsolidationType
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
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum EMailNotificationEventType
        
        ON_DELIVERY
        
        ON_EXCEPTION
        
        ON_SHIPMENT
        
        ON_TENDER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum EMailNotificationFormatType
        
        HTML
        
        TEXT
        
        WIRELESS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightBaseChargeCalculationType
        
        BEYOND
        
        LINE_ITEMS
        
        UNIT_PRICING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightGuaranteeType
        
        GUARANTEED_DATE
        
        GUARANTEED_MORNING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightOnValueType
        
        ''' <summary>
        ''' CARRIER_RISK is 0 and is what an unset field holds.
        ''' </summary>
        CARRIER_RISK
        
        OWN_RISK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HazardousCommodityDescriptionProcessingOptionType
        
        INCLUDE_SPECIAL_PROVISIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HazardousContainerPackingType
        
        ALL_PACKED_IN_ONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum HomeDeliveryPremiumType
        
        APPOINTMENT
        
        DATE_CERTAIN
        
        EVENING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum InternationalDocumentContentType
        
        ''' <summary>
        ''' DERIVED is 0 and is the unset value.
        ''' </summary>
        DERIVED
        
        DOCUMENTS_ONLY
        
        NON_DOCUMENTS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RecipientCustomsIdType
        
        '''<remarks/>
        COMPANY
        
        '''<remarks/>
        INDIVIDUAL
        
        '''<remarks/>
        PASSPORT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RegulatoryLabelType
        
        '''<remarks/>
        ALCOHOL_SHIPMENT_LABEL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RelativeVerticalPositionType
        
        '''<remarks/>
        ABOVE
        
        '''<remarks/>
        BELOW
    End Enum
    
    ''' <summary>
    ''' Maps to the RequestedShipment type in the rate XML namespace. No member sets an Order, so
    ''' XmlSerializer writes child elements in the order the properties are declared. Moving a
    ''' property moves its element in the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RequestedShipment
        
        ''' <summary>
        ''' Written as an xs:dateTime, including time of day. It is sent only when
        ''' ShipTimestampSpecified is True.
        ''' </summary>
        Private shipTimestampField As Date
        
        ''' <summary>
        ''' XmlSerializer pairs a value-type member with a Boolean named &lt;Member&gt;Specified.
        ''' When that flag is False, the element is left out of the request. When reading, the flag
        ''' is set True only if the element was present. Setting the value without the flag drops it
        ''' without any error. Every *FieldSpecified field in this file follows the same rule.
        ''' </summary>
        Private shipTimestampFieldSpecified As Boolean
        
        Private dropoffTypeField As DropoffType
        
        Private dropoffTypeFieldSpecified As Boolean
        
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes one sibling element per entry, with no wrapper.
        ''' An array that is Nothing or empty writes nothing. On read, a missing element leaves the
        ''' array as Nothing, not an empty array.
        ''' </summary>
        Private variationOptionsField() As ShipmentVariationOptionDetail
        
        Private totalWeightField As Weight
        
        Private totalInsuredValueField As Money
        
        ''' <summary>
        ''' Reference-type members need no Specified flag. They are omitted whenever they are
        ''' Nothing.
        ''' </summary>
        Private preferredCurrencyField As String
        
        Private shipperField As Party
        
        Private recipientField As Party
        
        Private recipientLocationNumberField As String
        
        Private originField As ContactAndAddress
        
        Private soldToField As Party
        
        Private shippingChargesPaymentField As Payment
        
        Private specialServicesRequestedField As ShipmentSpecialServicesRequested
        
        Private expressFreightDetailField As ExpressFreightDetail
        
        Private freightShipmentDetailField As FreightShipmentDetail
        
        Private deliveryInstructionsField As String
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        Private customsClearanceDetailField As CustomsClearanceDetail
        
        Private pickupDetailField As PickupDetail
        
        Private smartPostDetailField As SmartPostShipmentDetail
        
        ''' <summary>
        ''' False and "not sent" differ here. Setting this to False without
        ''' BlockInsightVisibilitySpecified sends nothing at all.
        ''' </summary>
        Private blockInsightVisibilityField As Boolean
        
        Private blockInsightVisibilityFieldSpecified As Boolean
        
        Private labelSpecificationField As LabelSpecification
        
        Private shippingDocumentSpecificationField As ShippingDocumentSpecification
        
        Private rateRequestTypesField() As RateRequestType
        
        Private edtRequestTypeField As EdtRequestType
        
        Private edtRequestTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The schema type is nonNegativeInteger, but the member is a String. The text is written
        ''' as given, for example "2". No numeric range check happens in this class.
        ''' </summary>
        Private packageCountField As String
        
        Private shipmentOnlyFieldsField() As ShipmentOnlyFieldsType
        
        ''' <summary>
        ''' Unlike the flat arrays, this one is wrapped. It writes a ConfigurationData element that
        ''' contains DangerousGoodsPackageConfigurations children. The items are declared
        ''' non-nillable, so no xsi:nil entries are written for them.
        ''' </summary>
        Private configurationDataField() As DangerousGoodsDetail
        
        ''' <summary>
        ''' Line items are flat repeated RequestedPackageLineItems elements, in array order.
        ''' </summary>
        Private requestedPackageLineItemsField() As RequestedPackageLineItem
        
        '''<remarks/>
        Public Property ShipTimestamp() As Date
            Get
                Return Me.shipTimestampField
            End Get
            Set
                Me.shipTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipTimestampSpecified() As Boolean
            Get
                Return Me.shipTimestampFieldSpecified
            End Get
            Set
                Me.shipTimestampFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DropoffType() As DropoffType
            Get
                Return Me.dropoffTypeField
            End Get
            Set
                Me.dropoffTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DropoffTypeSpecified() As Boolean
            Get
                Return Me.dropoffTypeFieldSpecified
            End Get
            Set
                Me.dropoffTypeFieldSpecified = value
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
        <System.Xml.Serialization.XmlElementAttribute("VariationOptions")>  _
        Public Property VariationOptions() As ShipmentVariationOptionDetail()
            Get
                Return Me.variationOptionsField
            End Get
            Set
                Me.variationOptionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set
                Me.totalWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalInsuredValue() As Money
            Get
                Return Me.totalInsuredValueField
            End Get
            Set
                Me.totalInsuredValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PreferredCurrency() As String
            Get
                Return Me.preferredCurrencyField
            End Get
            Set
                Me.preferredCurrencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Shipper() As Party
            Get
                Return Me.shipperField
            End Get
            Set
                Me.shipperField = value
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
        Public Property RecipientLocationNumber() As String
            Get
                Return Me.recipientLocationNumberField
            End Get
            Set
                Me.recipientLocationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Origin() As ContactAndAddress
            Get
                Return Me.originField
            End Get
            Set
                Me.originField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SoldTo() As Party
            Get
                Return Me.soldToField
            End Get
            Set
                Me.soldToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingChargesPayment() As Payment
            Get
                Return Me.shippingChargesPaymentField
            End Get
            Set
                Me.shippingChargesPaymentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialServicesRequested() As ShipmentSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExpressFreightDetail() As ExpressFreightDetail
            Get
                Return Me.expressFreightDetailField
            End Get
            Set
                Me.expressFreightDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightShipmentDetail() As FreightShipmentDetail
            Get
                Return Me.freightShipmentDetailField
            End Get
            Set
                Me.freightShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryInstructions() As String
            Get
                Return Me.deliveryInstructionsField
            End Get
            Set
                Me.deliveryInstructionsField = value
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
        Public Property CustomsClearanceDetail() As CustomsClearanceDetail
            Get
                Return Me.customsClearanceDetailField
            End Get
            Set
                Me.customsClearanceDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PickupDetail() As PickupDetail
            Get
                Return Me.pickupDetailField
            End Get
            Set
                Me.pickupDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SmartPostDetail() As SmartPostShipmentDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set
                Me.smartPostDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BlockInsightVisibility() As Boolean
            Get
                Return Me.blockInsightVisibilityField
            End Get
            Set
                Me.blockInsightVisibilityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BlockInsightVisibilitySpecified() As Boolean
            Get
                Return Me.blockInsightVisibilityFieldSpecified
            End Get
            Set
                Me.blockInsightVisibilityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelSpecification() As LabelSpecification
            Get
                Return Me.labelSpecificationField
            End Get
            Set
                Me.labelSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingDocumentSpecification() As ShippingDocumentSpecification
            Get
                Return Me.shippingDocumentSpecificationField
            End Get
            Set
                Me.shippingDocumentSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RateRequestTypes")>  _
        Public Property RateRequestTypes() As RateRequestType()
            Get
                Return Me.rateRequestTypesField
            End Get
            Set
                Me.rateRequestTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EdtRequestType() As EdtRequestType
            Get
                Return Me.edtRequestTypeField
            End Get
            Set
                Me.edtRequestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EdtRequestTypeSpecified() As Boolean
            Get
                Return Me.edtRequestTypeFieldSpecified
            End Get
            Set
                Me.edtRequestTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set
                Me.packageCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentOnlyFields")>  _
        Public Property ShipmentOnlyFields() As ShipmentOnlyFieldsType()
            Get
                Return Me.shipmentOnlyFieldsField
            End Get
            Set
                Me.shipmentOnlyFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("DangerousGoodsPackageConfigurations", IsNullable:=false)>  _
        Public Property ConfigurationData() As DangerousGoodsDetail()
            Get
                Return Me.configurationDataField
            End Get
            Set
                Me.configurationDataField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ReturnEMailAllowedSpecialServiceType
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentDispositionType
        
        '''<remarks/>
        CONFIRMED
        
        '''<remarks/>
        DEFERRED_QUEUED
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentEMailGroupingType
        
        '''<remarks/>
        BY_RECIPIENT
        
        '''<remarks/>
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentGroupingType
        
        '''<remarks/>
        CONSOLIDATED_BY_DOCUMENT_TYPE
        
        '''<remarks/>
        INDIVIDUAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentImageType
        
        '''<remarks/>
        DPL
        
        '''<remarks/>
        EPL2
        
        '''<remarks/>
        PDF
        
        '''<remarks/>
        PNG
        
        '''<remarks/>
        ZPLII
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShippingDocumentStockType
        
        '''<remarks/>
        OP_900_LG_B
        
        '''<remarks/>
        OP_900_LL_B
        
        '''<remarks/>
        PAPER_4X6
        
        '''<remarks/>
        PAPER_LETTER
        
        '''<remarks/>
        STOCK_4X6
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("STOCK_4X6.75_LEADING_DOC_TAB")>  _
        STOCK_4X675_LEADING_DOC_TAB
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("STOCK_4X6.75_TRAILING_DOC_TAB")>  _
        STOCK_4X675_TRAILING_DOC_TAB
        
        '''<remarks/>
        STOCK_4X8
        
        '''<remarks/>
        STOCK_4X9_LEADING_DOC_TAB
        
        '''<remarks/>
        STOCK_4X9_TRAILING_DOC_TAB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SignatureOptionType
        
        '''<remarks/>
        ADULT
        
        '''<remarks/>
        DIRECT
        
        '''<remarks/>
        INDIRECT
        
        '''<remarks/>
        NO_SIGNATURE_REQUIRED
        
        '''<remarks/>
        SERVICE_DEFAULT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SmartPostAncillaryEndorsementType
        
        '''<remarks/>
        ADDRESS_CORRECTION
        
        '''<remarks/>
        CARRIER_LEAVE_IF_NO_RESPONSE
        
        '''<remarks/>
        CHANGE_SERVICE
        
        '''<remarks/>
        FORWARDING_SERVICE
        
        '''<remarks/>
        RETURN_SERVICE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SmartPostIndiciaType
        
        '''<remarks/>
        MEDIA_MAIL
        
        '''<remarks/>
        PARCEL_RETURN
        
        '''<remarks/>
        PARCEL_SELECT
        
        '''<remarks/>
        PRESORTED_BOUND_PRINTED_MATTER
        
        '''<remarks/>
        PRESORTED_STANDARD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SmartPostShipmentProcessingOptionType
        
        '''<remarks/>
        GROUND_TRACKING_NUMBER_REQUESTED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SpecialRatingAppliedType
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FIXED_FUEL_SURCHARGE
        
        '''<remarks/>
        IMPORT_PRICING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SurchargeLevelType
        
        '''<remarks/>
        PACKAGE
        
        '''<remarks/>
        SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum SurchargeType
        
        '''<remarks/>
        ADDITIONAL_HANDLING
        
        '''<remarks/>
        ANCILLARY_FEE
        
        '''<remarks/>
        APPOINTMENT_DELIVERY
        
        '''<remarks/>
        BROKER_SELECT_OPTION
        
        '''<remarks/>
        CANADIAN_DESTINATION
        
        '''<remarks/>
        CLEARANCE_ENTRY_FEE
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        CUT_FLOWERS
        
        '''<remarks/>
        DANGEROUS_GOODS
        
        '''<remarks/>
        DELIVERY_AREA
        
        '''<remarks/>
        DELIVERY_CONFIRMATION
        
        '''<remarks/>
        DOCUMENTATION_FEE
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        EMAIL_LABEL
        
        '''<remarks/>
        EUROPE_FIRST
        
        '''<remarks/>
        EXCESS_VALUE
        
        '''<remarks/>
        EXHIBITION
        
        '''<remarks/>
        EXPORT
        
        '''<remarks/>
        EXTRA_SURFACE_HANDLING_CHARGE
        
        '''<remarks/>
        EXTREME_LENGTH
        
        '''<remarks/>
        FEDEX_INTRACOUNTRY_FEES
        
        '''<remarks/>
        FEDEX_TAG
        
        '''<remarks/>
        FICE
        
        '''<remarks/>
        FLATBED
        
        '''<remarks/>
        FREIGHT_GUARANTEE
        
        '''<remarks/>
        FREIGHT_ON_VALUE
        
        '''<remarks/>
        FREIGHT_TO_COLLECT
        
        '''<remarks/>
        FUEL
        
        '''<remarks/>
        HOLD_AT_LOCATION
        
        '''<remarks/>
        HOME_DELIVERY_APPOINTMENT
        
        '''<remarks/>
        HOME_DELIVERY_DATE_CERTAIN
        
        '''<remarks/>
        HOME_DELIVERY_EVENING
        
        '''<remarks/>
        INSIDE_DELIVERY
        
        '''<remarks/>
        INSIDE_PICKUP
        
        '''<remarks/>
        INSURED_VALUE
        
        '''<remarks/>
        INTERHAWAII
        
        '''<remarks/>
        LIFTGATE_DELIVERY
        
        '''<remarks/>
        LIFTGATE_PICKUP
        
        '''<remarks/>
        LIMITED_ACCESS_DELIVERY
        
        '''<remarks/>
        LIMITED_ACCESS_PICKUP
        
        '''<remarks/>
        METRO_DELIVERY
        
        '''<remarks/>
        METRO_PICKUP
        
        '''<remarks/>
        NON_MACHINABLE
        
        '''<remarks/>
        OFFSHORE
        
        '''<remarks/>
        ON_CALL_PICKUP
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        OUT_OF_DELIVERY_AREA
        
        '''<remarks/>
        OUT_OF_PICKUP_AREA
        
        '''<remarks/>
        OVERSIZE
        
        '''<remarks/>
        OVER_DIMENSION
        
        '''<remarks/>
        PIECE_COUNT_VERIFICATION
        
        '''<remarks/>
        PRE_DELIVERY_NOTIFICATION
        
        '''<remarks/>
        PRIORITY_ALERT
        
        '''<remarks/>
        PROTECTION_FROM_FREEZING
        
        '''<remarks/>
        REGIONAL_MALL_DELIVERY
        
        '''<remarks/>
        REGIONAL_MALL_PICKUP
        
        '''<remarks/>
        REROUTE
        
        '''<remarks/>
        RESCHEDULE
        
        '''<remarks/>
        RESIDENTIAL_DELIVERY
        
        '''<remarks/>
        RESIDENTIAL_PICKUP
        
        '''<remarks/>
        RETURN_LABEL
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
        
        '''<remarks/>
        SIGNATURE_OPTION
        
        '''<remarks/>
        TARP
        
        '''<remarks/>
        THIRD_PARTY_CONSIGNEE
        
        '''<remarks/>
        TRANSMART_SERVICE_FEE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TaxType
        
        '''<remarks/>
        EXPORT
        
        '''<remarks/>
        GST
        
        '''<remarks/>
        HST
        
        '''<remarks/>
        INTRACOUNTRY
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PST
        
        '''<remarks/>
        VAT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TaxesOrMiscellaneousChargeType
        
        '''<remarks/>
        COMMISSIONS
        
        '''<remarks/>
        DISCOUNTS
        
        '''<remarks/>
        HANDLING_FEES
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        ROYALTIES_AND_LICENSE_FEES
        
        '''<remarks/>
        TAXES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TinType
        
        '''<remarks/>
        BUSINESS_NATIONAL
        
        '''<remarks/>
        BUSINESS_STATE
        
        '''<remarks/>
        PERSONAL_NATIONAL
        
        '''<remarks/>
        PERSONAL_STATE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TrackingIdType
        
        '''<remarks/>
        EXPRESS
        
        '''<remarks/>
        FEDEX
        
        '''<remarks/>
        GROUND
        
        '''<remarks/>
        USPS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum TransitTimeType
        
        '''<remarks/>
        EIGHTEEN_DAYS
        
        '''<remarks/>
        EIGHT_DAYS
        
        '''<remarks/>
        ELEVEN_DAYS
        
        '''<remarks/>
        FIFTEEN_DAYS
        
        '''<remarks/>
        FIVE_DAYS
        
        '''<remarks/>
        FOURTEEN_DAYS
        
        '''<remarks/>
        FOUR_DAYS
        
        '''<remarks/>
        NINETEEN_DAYS
        
        '''<remarks/>
        NINE_DAYS
        
        '''<remarks/>
        ONE_DAY
        
        '''<remarks/>
        SEVENTEEN_DAYS
        
        '''<remarks/>
        SEVEN_DAYS
        
        '''<remarks/>
        SIXTEEN_DAYS
        
        '''<remarks/>
        SIX_DAYS
        
        '''<remarks/>
        TEN_DAYS
        
        '''<remarks/>
        THIRTEEN_DAYS
        
        '''<remarks/>
        THREE_DAYS
        
        '''<remarks/>
        TWELVE_DAYS
        
        '''<remarks/>
        TWENTY_DAYS
        
        '''<remarks/>
        TWO_DAYS
        
        '''<remarks/>
        UNKNOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum UploadDocumentIdProducer
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        FEDEX_CAFE
        
        '''<remarks/>
        FEDEX_CSHP
        
        '''<remarks/>
        FEDEX_FXRS
        
        '''<remarks/>
        FEDEX_GSMW
        
        '''<remarks/>
        FEDEX_GTM
        
        '''<remarks/>
        FEDEX_INET
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum UploadDocumentProducerType
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        FEDEX_CAFE
        
        '''<remarks/>
        FEDEX_CLS
        
        '''<remarks/>
        FEDEX_FIDT
        
        '''<remarks/>
        FEDEX_FXRS
        
        '''<remarks/>
        FEDEX_GSMW
        
        '''<remarks/>
        FEDEX_GTM
        
        '''<remarks/>
        OTHER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum UploadDocumentType
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        ETD_LABEL
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PRO_FORMA_INVOICE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum VolumeUnits
        
        '''<remarks/>
        CUBIC_FT
        
        '''<remarks/>
        CUBIC_M
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum WeightUnits
        
        '''<remarks/>
        KG
        
        '''<remarks/>
        LB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getRatesCompletedEventHandler(ByVal sender As Object, ByVal e As getRatesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum EdtRequestType
        
        ''' <summary>
        ''' ALL is 0, so a field left unset asks for ALL rather than NONE.
        ''' </summary>
        ALL
        
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ExpressRegionCode
        
        '''<remarks/>
        APAC
        
        '''<remarks/>
        CA
        
        '''<remarks/>
        EMEA
        
        '''<remarks/>
        LAC
        
        '''<remarks/>
        US
    End Enum
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Class getRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the operation's return values in order. For getRates, index 0 is the RateReply. It
        ''' may be Nothing when the call failed or was cancelled.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these arguments. The exception, cancelled
        ''' flag and user state go to the base class, which owns them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RateReply
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, and
                ' InvalidOperationException when it was cancelled. It must stay ahead of the cast,
                ' or a failed call would surface as a null or index error instead.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType performs a runtime conversion. A reply of any
                ' other type throws InvalidCastException here.
                Return CType(Me.results(0),RateReply)
            End Get
        End Property
    End Class
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DistanceUnits
        
        '''<remarks/>
        KM
        
        '''<remarks/>
        MI
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FlatbedTrailerOption
        
        '''<remarks/>
        OVER_DIMENSION
        
        '''<remarks/>
        TARP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum FreightServiceSchedulingType
        
        '''<remarks/>
        LIMITED
        
        '''<remarks/>
        STANDARD
        
        '''<remarks/>
        WEEKEND_SPECIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PendingShipmentProcessingOptionType
        
        '''<remarks/>
        ALLOW_MODIFICATIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PendingShipmentType
        
        '''<remarks/>
        EMAIL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PickupRequestSourceType
        
        '''<remarks/>
        AUTOMATION
        
        '''<remarks/>
        CUSTOMER_SERVICE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PickupRequestType
        
        '''<remarks/>
        FUTURE_DAY
        
        '''<remarks/>
        SAME_DAY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum PriorityAlertEnhancementType
        
        '''<remarks/>
        PRIORITY_ALERT_PLUS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RateTypeBasisType
        
        '''<remarks/>
        ACCOUNT
        
        '''<remarks/>
        LIST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum RequiredShippingDocumentType
        
        '''<remarks/>
        CANADIAN_B13A
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        INTERNATIONAL_AIRWAY_BILL
        
        '''<remarks/>
        MAIL_SERVICE_AIRWAY_BILL
        
        '''<remarks/>
        SHIPPERS_EXPORT_DECLARATION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ServiceOptionType
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FREIGHT_GUARANTEE
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SMART_POST_ALLOWED_INDICIA
        
        '''<remarks/>
        SMART_POST_HUB_ID
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ShipmentOnlyFieldsType
        
        '''<remarks/>
        DIMENSIONS
        
        '''<remarks/>
        INSURED_VALUE
        
        '''<remarks/>
        WEIGHT
    End Enum
    
End Namespace
