Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipService_v12
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RegulatoryLabelType
        
        '''<remarks/>
        ALCOHOL_SHIPMENT_LABEL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RelativeVerticalPositionType
        
        '''<remarks/>
        ABOVE
        
        '''<remarks/>
        BELOW
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ReturnEMailAllowedSpecialServiceType
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShippingDocumentEMailGroupingType
        
        '''<remarks/>
        BY_RECIPIENT
        
        '''<remarks/>
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShippingDocumentGroupingType
        
        '''<remarks/>
        CONSOLIDATED_BY_DOCUMENT_TYPE
        
        '''<remarks/>
        INDIVIDUAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShippingDocumentImageType
        
        '''<remarks/>
        DOC
        
        '''<remarks/>
        DPL
        
        '''<remarks/>
        EPL2
        
        '''<remarks/>
        PDF
        
        '''<remarks/>
        PNG
        
        '''<remarks/>
        RTF
        
        '''<remarks/>
        TEXT
        
        '''<remarks/>
        ZPLII
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ShippingDocumentStockType
        
        '''<remarks/>
        OP_900_LG_B
        
        '''<remarks/>
        OP_900_LL_B
        
        '''<remarks/>
        OP_950
        
        '''<remarks/>
        PAPER_4X6
        
        '''<remarks/>
        PAPER_4_PER_PAGE_PORTRAIT
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SmartPostShipmentProcessingOptionType
        
        '''<remarks/>
        GROUND_TRACKING_NUMBER_REQUESTED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SpecialRatingAppliedType
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FIXED_FUEL_SURCHARGE
        
        '''<remarks/>
        IMPORT_PRICING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum StringBarcodeType
        
        '''<remarks/>
        ADDRESS
        
        '''<remarks/>
        ASTRA
        
        '''<remarks/>
        FEDEX_1D
        
        '''<remarks/>
        GROUND
        
        '''<remarks/>
        POSTAL
        
        '''<remarks/>
        USPS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum SurchargeLevelType
        
        '''<remarks/>
        PACKAGE
        
        '''<remarks/>
        SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
        DELIVERY_ON_INVOICE_ACCEPTANCE
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum TinType
        
        '''<remarks/>
        BUSINESS_NATIONAL
        
        '''<remarks/>
        BUSINESS_STATE
        
        '''<remarks/>
        BUSINESS_UNION
        
        '''<remarks/>
        PERSONAL_NATIONAL
        
        '''<remarks/>
        PERSONAL_STATE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum TrackingIdType
        
        '''<remarks/>
        EXPRESS
        
        '''<remarks/>
        FEDEX
        
        '''<remarks/>
        FREIGHT
        
        '''<remarks/>
        GROUND
        
        '''<remarks/>
        USPS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum UploadDocumentProducerType
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        FEDEX_CLS
        
        '''<remarks/>
        FEDEX_GSMW
        
        '''<remarks/>
        FEDEX_GTM
        
        '''<remarks/>
        OTHER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum VolumeUnits
        
        '''<remarks/>
        CUBIC_FT
        
        '''<remarks/>
        CUBIC_M
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum WeightUnits
        
        '''<remarks/>
        KG
        
        '''<remarks/>
        LB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deleteShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As deleteShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deleteTagCompletedEventHandler(ByVal sender As Object, ByVal e As deleteTagCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub processShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As processShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub processTagCompletedEventHandler(ByVal sender As Object, ByVal e As processTagCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub validateShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As validateShipmentCompletedEventArgs)
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PendingShipmentProcessingOptionType
        
        '''<remarks/>
        ALLOW_MODIFICATIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PendingShipmentType
        
        '''<remarks/>
        EMAIL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PickupRequestSourceType
        
        '''<remarks/>
        AUTOMATION
        
        '''<remarks/>
        CUSTOMER_SERVICE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PickupRequestType
        
        '''<remarks/>
        FUTURE_DAY
        
        '''<remarks/>
        SAME_DAY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum PriorityAlertEnhancementType
        
        '''<remarks/>
        PRIORITY_ALERT_PLUS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum RateTypeBasisType
        
        '''<remarks/>
        ACCOUNT
        
        '''<remarks/>
        LIST
    End Enum
    
End Namespace
