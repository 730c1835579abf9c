Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SmartPostShipmentProcessingOptionType
        
        '''<remarks/>
        GROUND_TRACKING_NUMBER_REQUESTED
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SpecialRatingAppliedType
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FIXED_FUEL_SURCHARGE
        
        '''<remarks/>
        IMPORT_PRICING
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SplitPaymentType
        
        '''<remarks/>
        APPOINTMENT_DELIVERY
        
        '''<remarks/>
        PIECE_COUNT_VERIFICATION
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SurchargeLevelType
        
        '''<remarks/>
        PACKAGE
        
        '''<remarks/>
        SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum TransborderDistributionRoutingType
        
        '''<remarks/>
        BY_METER
        
        '''<remarks/>
        BY_ORIGIN
        
        '''<remarks/>
        CUSTOMER_SPECIFIED
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum TransborderDistributionSpecialServiceType
        
        '''<remarks/>
        FEDEX_LTL
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum UnitSystemType
        
        '''<remarks/>
        ENGLISH
        
        '''<remarks/>
        METRIC
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum VolumeUnits
        
        '''<remarks/>
        CUBIC_FT
        
        '''<remarks/>
        CUBIC_M
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum WeightUnits
        
        '''<remarks/>
        KG
        
        '''<remarks/>
        LB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub validateOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As validateOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub confirmOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As confirmOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getConfirmOpenShipmentResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getConfirmOpenShipmentResultsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub createOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As createOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getCreateOpenShipmentResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getCreateOpenShipmentResultsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub retrieveOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub modifyOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As modifyOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getModifyOpenShipmentResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getModifyOpenShipmentResultsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deleteOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As deleteOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub createPendingShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As createPendingShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deletePendingShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As deletePendingShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub addPackagesToOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As addPackagesToOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub modifyPackageInOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As modifyPackageInOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub retrievePackageInOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As retrievePackageInOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deletePackagesFromOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As deletePackagesFromOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub createConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As createConsolidationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub modifyConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As modifyConsolidationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub retrieveConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveConsolidationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub retrieveConsolidatedCommoditiesCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveConsolidatedCommoditiesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub confirmConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As confirmConsolidationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getConfirmConsolidationResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getConfirmConsolidationResultsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deleteOpenConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As deleteOpenConsolidationCompletedEventArgs)
    
End Namespace

Namespace RateOne_v15
    
    ''' <summary>
    ''' Destination control statement kinds for the rate service. The XML namespace in
    ''' XmlTypeAttribute, not the Visual Basic namespace this type sits in, decides how the type is
    ''' matched on the wire, so the two names do not have to agree. Members go out by name and have
    ''' no explicit numbers, so a field that is never assigned reads as DEPARTMENT_OF_COMMERCE
    ''' (zero), not as "no statement". Any value the service returns that is not listed here makes
    ''' deserialization throw.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DestinationControlStatementType
        
        '''<remarks/>
        DEPARTMENT_OF_COMMERCE
        
        '''<remarks/>
        DEPARTMENT_OF_STATE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DayOfWeekType
        
        '''<remarks/>
        FRI
        
        '''<remarks/>
        MON
        
        '''<remarks/>
        SAT
        
        '''<remarks/>
        SUN
        
        '''<remarks/>
        THU
        
        '''<remarks/>
        TUE
        
        '''<remarks/>
        WED
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DelayLevelType
        
        '''<remarks/>
        CITY
        
        '''<remarks/>
        COUNTRY
        
        '''<remarks/>
        LOCATION
        
        '''<remarks/>
        POSTAL_CODE
        
        '''<remarks/>
        SERVICE_AREA
        
        '''<remarks/>
        SERVICE_AREA_SPECIAL_SERVICE
        
        '''<remarks/>
        SPECIAL_SERVICE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DelayPointType
        
        '''<remarks/>
        BROKER
        
        '''<remarks/>
        DESTINATION
        
        '''<remarks/>
        ORIGIN
        
        '''<remarks/>
        ORIGIN_DESTINATION_PAIR
        
        '''<remarks/>
        PROOF_OF_DELIVERY_POINT
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DangerousGoodsPackingOptionType
        
        '''<remarks/>
        OVERPACK
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum DangerousGoodsAccessibilityType
        
        '''<remarks/>
        ACCESSIBLE
        
        '''<remarks/>
        INACCESSIBLE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomsOptionType
        
        '''<remarks/>
        COURTESY_RETURN_LABEL
        
        '''<remarks/>
        EXHIBITION_TRADE_SHOW
        
        '''<remarks/>
        FAULTY_ITEM
        
        '''<remarks/>
        FOLLOWING_REPAIR
        
        '''<remarks/>
        FOR_REPAIR
        
        '''<remarks/>
        ITEM_FOR_LOAN
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        REJECTED
        
        '''<remarks/>
        REPLACEMENT
        
        '''<remarks/>
        TRIAL
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomerSpecifiedLabelGenerationOptionType
        
        '''<remarks/>
        CONTENT_ON_SHIPPING_LABEL_ONLY
        
        '''<remarks/>
        CONTENT_ON_SHIPPING_LABEL_PREFERRED
        
        '''<remarks/>
        CONTENT_ON_SUPPLEMENTAL_LABEL_ONLY
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomerReferenceType
        
        '''<remarks/>
        BILL_OF_LADING
        
        '''<remarks/>
        CUSTOMER_REFERENCE
        
        '''<remarks/>
        DEPARTMENT_NUMBER
        
        '''<remarks/>
        ELECTRONIC_PRODUCT_CODE
        
        '''<remarks/>
        INTRACOUNTRY_REGULATORY_REFERENCE
        
        '''<remarks/>
        INVOICE_NUMBER
        
        '''<remarks/>
        PACKING_SLIP_NUMBER
        
        '''<remarks/>
        P_O_NUMBER
        
        '''<remarks/>
        RMA_ASSOCIATION
        
        '''<remarks/>
        SHIPMENT_INTEGRITY
        
        '''<remarks/>
        STORE_NUMBER
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomerImageUsageType
        
        '''<remarks/>
        LETTER_HEAD
        
        '''<remarks/>
        SIGNATURE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomLabelCoordinateUnits
        
        '''<remarks/>
        MILS
        
        '''<remarks/>
        PIXELS
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CustomDeliveryWindowType
        
        '''<remarks/>
        AFTER
        
        '''<remarks/>
        BEFORE
        
        '''<remarks/>
        BETWEEN
        
        '''<remarks/>
        [ON]
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CommitmentDelayType
        
        '''<remarks/>
        HOLIDAY
        
        '''<remarks/>
        NON_WORKDAY
        
        '''<remarks/>
        NO_CITY_DELIVERY
        
        '''<remarks/>
        NO_HOLD_AT_LOCATION
        
        '''<remarks/>
        NO_LOCATION_DELIVERY
        
        '''<remarks/>
        NO_SERVICE_AREA_DELIVERY
        
        '''<remarks/>
        NO_SERVICE_AREA_SPECIAL_SERVICE_DELIVERY
        
        '''<remarks/>
        NO_SPECIAL_SERVICE_DELIVERY
        
        '''<remarks/>
        NO_ZIP_DELIVERY
        
        '''<remarks/>
        WEEKEND
        
        '''<remarks/>
        WEEKEND_SPECIAL
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CodReturnReferenceIndicatorType
        
        '''<remarks/>
        INVOICE
        
        '''<remarks/>
        PO
        
        '''<remarks/>
        REFERENCE
        
        '''<remarks/>
        TRACKING
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CodCollectionType
        
        '''<remarks/>
        ANY
        
        '''<remarks/>
        CASH
        
        '''<remarks/>
        GUARANTEED_FUNDS
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CodAddTransportationChargeBasisType
        
        '''<remarks/>
        COD_SURCHARGE
        
        '''<remarks/>
        NET_CHARGE
        
        '''<remarks/>
        NET_FREIGHT
        
        '''<remarks/>
        TOTAL_CUSTOMER_CHARGE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ClearanceBrokerageType
        
        '''<remarks/>
        BROKER_INCLUSIVE
        
        '''<remarks/>
        BROKER_INCLUSIVE_NON_RESIDENT_IMPORTER
        
        '''<remarks/>
        BROKER_SELECT
        
        '''<remarks/>
        BROKER_SELECT_NON_RESIDENT_IMPORTER
        
        '''<remarks/>
        BROKER_UNASSIGNED
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum ChargeBasisLevelType
        
        '''<remarks/>
        CURRENT_PACKAGE
        
        '''<remarks/>
        SUM_OF_PACKAGES
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum CarrierCodeType
        
        '''<remarks/>
        FDXC
        
        '''<remarks/>
        FDXE
        
        '''<remarks/>
        FDXG
        
        '''<remarks/>
        FXCC
        
        '''<remarks/>
        FXFR
        
        '''<remarks/>
        FXSP
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum BrokerType
        
        '''<remarks/>
        EXPORT
        
        '''<remarks/>
        IMPORT
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum BarcodeSymbologyType
        
        '''<remarks/>
        CODABAR
        
        '''<remarks/>
        CODE128
        
        '''<remarks/>
        CODE128B
        
        '''<remarks/>
        CODE128C
        
        '''<remarks/>
        CODE128_WIDEBAR
        
        '''<remarks/>
        CODE39
        
        '''<remarks/>
        CODE93
        
        '''<remarks/>
        I2OF5
        
        '''<remarks/>
        MANUAL
        
        '''<remarks/>
        PDF417
        
        '''<remarks/>
        POSTNET
        
        '''<remarks/>
        QR_CODE
        
        '''<remarks/>
        UCC128
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum B13AFilingOptionType
        
        '''<remarks/>
        FEDEX_TO_STAMP
        
        '''<remarks/>
        FILED_ELECTRONICALLY
        
        '''<remarks/>
        MANUALLY_ATTACHED
        
        '''<remarks/>
        NOT_REQUIRED
        
        '''<remarks/>
        SUMMARY_REPORTING
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum AdditionalLabelsType
        
        '''<remarks/>
        BROKER
        
        '''<remarks/>
        CONSIGNEE
        
        '''<remarks/>
        CUSTOMS
        
        '''<remarks/>
        DESTINATION
        
        '''<remarks/>
        MANIFEST
        
        '''<remarks/>
        ORIGIN
        
        '''<remarks/>
        RECIPIENT
        
        '''<remarks/>
        SHIPPER
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum AlcoholRecipientType
        
        '''<remarks/>
        CONSUMER
        
        '''<remarks/>
        LICENSEE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Enum AccessorRoleType
        
        '''<remarks/>
        SHIPMENT_COMPLETOR
        
        '''<remarks/>
        SHIPMENT_INITIATOR
    End Enum
    
End Namespace
