Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v14
    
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
    
End Namespace
