Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipOne_v14
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum AccessorRoleType
        
        '''<remarks/>
        SHIPMENT_COMPLETOR
        
        '''<remarks/>
        SHIPMENT_INITIATOR
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
        FREIGHT_REFERENCE
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum AlcoholRecipientType
        
        '''<remarks/>
        CONSUMER
        
        '''<remarks/>
        LICENSEE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum AssociatedShipmentType
        
        '''<remarks/>
        COD_AND_DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
        
        '''<remarks/>
        COD_RETURN
        
        '''<remarks/>
        DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
        PDF417
        
        '''<remarks/>
        POSTNET
        
        '''<remarks/>
        QR_CODE
        
        '''<remarks/>
        UCC128
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum BinaryBarcodeType
        
        '''<remarks/>
        COMMON_2D
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum BrokerType
        
        '''<remarks/>
        EXPORT
        
        '''<remarks/>
        IMPORT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ChargeBasisLevelType
        
        '''<remarks/>
        CURRENT_PACKAGE
        
        '''<remarks/>
        SUM_OF_PACKAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodAdjustmentType
        
        '''<remarks/>
        CHARGES_ADDED
        
        '''<remarks/>
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodCollectionType
        
        '''<remarks/>
        ANY
        
        '''<remarks/>
        CASH
        
        '''<remarks/>
        COMPANY_CHECK
        
        '''<remarks/>
        GUARANTEED_FUNDS
        
        '''<remarks/>
        PERSONAL_CHECK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomLabelCoordinateUnits
        
        '''<remarks/>
        MILS
        
        '''<remarks/>
        PIXELS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomerImageUsageType
        
        '''<remarks/>
        LETTER_HEAD
        
        '''<remarks/>
        SIGNATURE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
        P_O_NUMBER
        
        '''<remarks/>
        RMA_ASSOCIATION
        
        '''<remarks/>
        SHIPMENT_INTEGRITY
        
        '''<remarks/>
        STORE_NUMBER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomerSpecifiedLabelGenerationOptionType
        
        '''<remarks/>
        CONTENT_ON_SHIPPING_LABEL_ONLY
        
        '''<remarks/>
        CONTENT_ON_SHIPPING_LABEL_PREFERRED
        
        '''<remarks/>
        CONTENT_ON_SUPPLEMENTAL_LABEL_ONLY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomsDeclarationStatementType
        
        '''<remarks/>
        NAFTA_LOW_VALUE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomsRoleType
        
        '''<remarks/>
        EXPORTER
        
        '''<remarks/>
        IMPORTER
        
        '''<remarks/>
        LEGAL_AGENT
        
        '''<remarks/>
        PRODUCER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DangerousGoodsAccessibilityType
        
        '''<remarks/>
        ACCESSIBLE
        
        '''<remarks/>
        INACCESSIBLE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DangerousGoodsPackingOptionType
        
        '''<remarks/>
        OVERPACK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DayOfWeekType
        
        '''<remarks/>
        FRI
        
        '''<remarks/>
        MON
        
        '''<remarks/>
        SAT
        
        '''<remarks/>
        [SUN]
        
        '''<remarks/>
        THU
        
        '''<remarks/>
        TUE
        
        '''<remarks/>
        WED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DeletionControlType
        
        '''<remarks/>
        DELETE_ALL_PACKAGES
        
        '''<remarks/>
        DELETE_ENTIRE_CONSOLIDATION
        
        '''<remarks/>
        DELETE_ONE_PACKAGE
        
        '''<remarks/>
        LEGACY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DestinationControlStatementType
        
        '''<remarks/>
        DEPARTMENT_OF_COMMERCE
        
        '''<remarks/>
        DEPARTMENT_OF_STATE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DocTabContentType
        
        '''<remarks/>
        BARCODED
        
        '''<remarks/>
        CUSTOM
        
        '''<remarks/>
        MINIMUM
        
        '''<remarks/>
        STANDARD
        
        '''<remarks/>
        ZONE001
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DocTabZoneJustificationType
        
        '''<remarks/>
        LEFT
        
        '''<remarks/>
        RIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DocumentFormatOptionType
        
        '''<remarks/>
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
End Namespace
