Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipOne_v14
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedShipmentDetail
        
        ''' <summary>
        ''' Boolean paired with UsDomesticSpecified. On its own, False can mean either "not
        ''' domestic" or "not in the reply".
        ''' </summary>
        Private usDomesticField As Boolean
        
        ''' <summary>
        ''' Set True by the serializer only when UsDomestic was present in the XML. Check it before
        ''' trusting a False in UsDomestic.
        ''' </summary>
        Private usDomesticFieldSpecified As Boolean
        
        ''' <summary>
        ''' Value-type field gated by CarrierCodeSpecified. When that flag is False, this holds the
        ''' type default rather than a reply value.
        ''' </summary>
        Private carrierCodeField As CarrierCodeType
        
        Private carrierCodeFieldSpecified As Boolean
        
        Private masterTrackingIdField As TrackingId
        
        Private serviceTypeDescriptionField As String
        
        Private packagingDescriptionField As String
        
        Private operationalDetailField As ShipmentOperationalDetail
        
        ''' <summary>
        ''' XmlArrayItem, unlike the flattened arrays, gives a wrapper AccessDetail element holding
        ''' one AccessorDetails child per item. IsNullable False makes Nothing entries be skipped
        ''' rather than written as nil.
        ''' </summary>
        Private accessDetailField() As PendingShipmentAccessorDetail
        
        Private tagDetailField As CompletedTagDetail
        
        Private smartPostDetailField As CompletedSmartPostDetail
        
        Private hazardousShipmentDetailField As CompletedHazardousShipmentDetail
        
        Private shipmentRatingField As ShipmentRating
        
        Private completedHoldAtLocationDetailField As CompletedHoldAtLocationDetail
        
        Private exportComplianceStatementField As String
        
        Private completedEtdDetailField As CompletedEtdDetail
        
        ''' <summary>
        ''' Flattened ShipmentDocuments elements in reply order. This may be Nothing, so guard
        ''' before indexing.
        ''' </summary>
        Private shipmentDocumentsField() As ShippingDocument
        
        Private associatedShipmentsField() As AssociatedShipmentDetail
        
        Private completedCodDetailField As CompletedCodDetail
        
        ''' <summary>
        ''' One CompletedPackageDetails element per package, read flat without a wrapper. This may
        ''' be Nothing when the reply listed none.
        ''' </summary>
        Private completedPackageDetailsField() As CompletedPackageDetail
        
        '''<remarks/>
        Public Property UsDomestic() As Boolean
            Get
                Return Me.usDomesticField
            End Get
            Set
                Me.usDomesticField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UsDomesticSpecified() As Boolean
            Get
                Return Me.usDomesticFieldSpecified
            End Get
            Set
                Me.usDomesticFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CarrierCode() As CarrierCodeType
            Get
                Return Me.carrierCodeField
            End Get
            Set
                Me.carrierCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CarrierCodeSpecified() As Boolean
            Get
                Return Me.carrierCodeFieldSpecified
            End Get
            Set
                Me.carrierCodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MasterTrackingId() As TrackingId
            Get
                Return Me.masterTrackingIdField
            End Get
            Set
                Me.masterTrackingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceTypeDescription() As String
            Get
                Return Me.serviceTypeDescriptionField
            End Get
            Set
                Me.serviceTypeDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagingDescription() As String
            Get
                Return Me.packagingDescriptionField
            End Get
            Set
                Me.packagingDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OperationalDetail() As ShipmentOperationalDetail
            Get
                Return Me.operationalDetailField
            End Get
            Set
                Me.operationalDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("AccessorDetails", IsNullable:=false)>  _
        Public Property AccessDetail() As PendingShipmentAccessorDetail()
            Get
                Return Me.accessDetailField
            End Get
            Set
                Me.accessDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagDetail() As CompletedTagDetail
            Get
                Return Me.tagDetailField
            End Get
            Set
                Me.tagDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SmartPostDetail() As CompletedSmartPostDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set
                Me.smartPostDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HazardousShipmentDetail() As CompletedHazardousShipmentDetail
            Get
                Return Me.hazardousShipmentDetailField
            End Get
            Set
                Me.hazardousShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipmentRating() As ShipmentRating
            Get
                Return Me.shipmentRatingField
            End Get
            Set
                Me.shipmentRatingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedHoldAtLocationDetail() As CompletedHoldAtLocationDetail
            Get
                Return Me.completedHoldAtLocationDetailField
            End Get
            Set
                Me.completedHoldAtLocationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportComplianceStatement() As String
            Get
                Return Me.exportComplianceStatementField
            End Get
            Set
                Me.exportComplianceStatementField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedEtdDetail() As CompletedEtdDetail
            Get
                Return Me.completedEtdDetailField
            End Get
            Set
                Me.completedEtdDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentDocuments")>  _
        Public Property ShipmentDocuments() As ShippingDocument()
            Get
                Return Me.shipmentDocumentsField
            End Get
            Set
                Me.shipmentDocumentsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedShipments")>  _
        Public Property AssociatedShipments() As AssociatedShipmentDetail()
            Get
                Return Me.associatedShipmentsField
            End Get
            Set
                Me.associatedShipmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedCodDetail() As CompletedCodDetail
            Get
                Return Me.completedCodDetailField
            End Get
            Set
                Me.completedCodDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CompletedPackageDetails")>  _
        Public Property CompletedPackageDetails() As CompletedPackageDetail()
            Get
                Return Me.completedPackageDetailsField
            End Get
            Set
                Me.completedPackageDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EMailNotificationAggregationType
        
        PER_PACKAGE
        
        PER_SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EMailNotificationEventType
        
        ON_DELIVERY
        
        ON_EXCEPTION
        
        ON_SHIPMENT
        
        ON_TENDER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EMailNotificationFormatType
        
        HTML
        
        TEXT
        
        WIRELESS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightGuaranteeType
        
        GUARANTEED_DATE
        
        GUARANTEED_MORNING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum GroundDeliveryEligibilityType
        
        ALTERNATE_DAY_SERVICE
        
        CARTAGE_AGENT_DELIVERY
        
        SATURDAY_DELIVERY
        
        USPS_DELIVERY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityAttributeType
        
        NOT_SUBJECT_TO_REGULATIONS
        
        PLACARDED_VEHICLE_REQUIRED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityDescriptionProcessingOptionType
        
        INCLUDE_SPECIAL_PROVISIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousContainerPackingType
        
        ALL_PACKED_IN_ONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HomeDeliveryPremiumType
        
        APPOINTMENT
        
        DATE_CERTAIN
        
        EVENING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipmentRateDetail
        Inherits Object
        
        ''' <summary>
        ''' The totals below are separate values as received or set. Nothing in this class keeps
        ''' them in step with each other or with the Surcharges, Taxes, Rebates or FreightDiscounts
        ''' arrays. Changing one item does not change any total. Elements are written in the order
        ''' the fields and properties are declared, so reordering members changes the message
        ''' layout.
        ''' </summary>
        Private rateTypeField As ReturnedRateType
        
        Private rateTypeFieldSpecified As Boolean
        
        Private rateScaleField As String
        
        Private rateZoneField As String
        
        Private pricingCodeField As PricingCodeType
        
        Private pricingCodeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        Private currencyExchangeRateField As CurrencyExchangeRate
        
        Private specialRatingAppliedField() As SpecialRatingAppliedType
        
        Private dimDivisorField As String
        
        Private dimDivisorTypeField As RateDimensionalDivisorType
        
        Private dimDivisorTypeFieldSpecified As Boolean
        
        Private fuelSurchargePercentField As Decimal
        
        Private fuelSurchargePercentFieldSpecified As Boolean
        
        Private totalBillingWeightField As Weight
        
        Private totalDimWeightField As Weight
        
        Private totalBaseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private totalNetFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private totalNetFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private totalNetChargeField As Money
        
        Private totalRebatesField As Money
        
        Private totalDutiesAndTaxesField As Money
        
        Private totalNetChargeWithDutiesAndTaxesField As Money
        
        Private shipmentLegRateDetailsField() As ShipmentLegRateDetail
        
        Private freightRateDetailField As FreightRateDetail
        
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private dutiesAndTaxesField() As EdtCommodityTax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
        Private totalVariableHandlingChargesField As VariableHandlingCharges
        
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the same pattern as RoleSpecified. RateType is written only while this is True,
        ''' and is set True on reading when present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property RateScale() As String
            Get
                Return Me.rateScaleField
            End Get
            Set
                Me.rateScaleField = value
            End Set
        End Property
        
        Public Property RateZone() As String
            Get
                Return Me.rateZoneField
            End Get
            Set
                Me.rateZoneField = value
            End Set
        End Property
        
        Public Property PricingCode() As PricingCodeType
            Get
                Return Me.pricingCodeField
            End Get
            Set
                Me.pricingCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PricingCode is an enum, so this flag is the only sign that a code was actually given.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PricingCodeSpecified() As Boolean
            Get
                Return Me.pricingCodeFieldSpecified
            End Get
            Set
                Me.pricingCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This gates RatedWeightMethod in the same way. A default enum value with the flag False
        ''' means the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' MinimumChargeType is written only while this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property CurrencyExchangeRate() As CurrencyExchangeRate
            Get
                Return Me.currencyExchangeRateField
            End Get
            Set
                Me.currencyExchangeRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a flat list of SpecialRatingApplied elements. It is Nothing when none were
        ''' applied, not an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecialRatingApplied")>  _
        Public Property SpecialRatingApplied() As SpecialRatingAppliedType()
            Get
                Return Me.specialRatingAppliedField
            End Get
            Set
                Me.specialRatingAppliedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' xs:nonNegativeInteger is held as a String, so nothing here checks that it is digits or
        ''' that it is at least zero. Callers must parse it, for example Integer.Parse("12") gives
        ''' 12. Nothing omits the element, and no Specified flag is needed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DimDivisor() As String
            Get
                Return Me.dimDivisorField
            End Get
            Set
                Me.dimDivisorField = value
            End Set
        End Property
        
        Public Property DimDivisorType() As RateDimensionalDivisorType
            Get
                Return Me.dimDivisorTypeField
            End Get
            Set
                Me.dimDivisorTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DimDivisorType is an enum gated by this flag. DimDivisor is a String and needs no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DimDivisorTypeSpecified() As Boolean
            Get
                Return Me.dimDivisorTypeFieldSpecified
            End Get
            Set
                Me.dimDivisorTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a Decimal, so "not given" shows up only through FuelSurchargePercentSpecified
        ''' being False, never as Nothing.
        ''' </summary>
        Public Property FuelSurchargePercent() As Decimal
            Get
                Return Me.fuelSurchargePercentField
            End Get
            Set
                Me.fuelSurchargePercentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FuelSurchargePercentSpecified() As Boolean
            Get
                Return Me.fuelSurchargePercentFieldSpecified
            End Get
            Set
                Me.fuelSurchargePercentFieldSpecified = value
            End Set
        End Property
        
        Public Property TotalBillingWeight() As Weight
            Get
                Return Me.totalBillingWeightField
            End Get
            Set
                Me.totalBillingWeightField = value
            End Set
        End Property
        
        Public Property TotalDimWeight() As Weight
            Get
                Return Me.totalDimWeightField
            End Get
            Set
                Me.totalDimWeightField = value
            End Set
        End Property
        
        Public Property TotalBaseCharge() As Money
            Get
                Return Me.totalBaseChargeField
            End Get
            Set
                Me.totalBaseChargeField = value
            End Set
        End Property
        
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        Public Property TotalNetFreight() As Money
            Get
                Return Me.totalNetFreightField
            End Get
            Set
                Me.totalNetFreightField = value
            End Set
        End Property
        
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        Public Property TotalNetFedExCharge() As Money
            Get
                Return Me.totalNetFedExChargeField
            End Get
            Set
                Me.totalNetFedExChargeField = value
            End Set
        End Property
        
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetCharge() As Money
            Get
                Return Me.totalNetChargeField
            End Get
            Set
                Me.totalNetChargeField = value
            End Set
        End Property
        
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        Public Property TotalDutiesAndTaxes() As Money
            Get
                Return Me.totalDutiesAndTaxesField
            End Get
            Set
                Me.totalDutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetChargeWithDutiesAndTaxes() As Money
            Get
                Return Me.totalNetChargeWithDutiesAndTaxesField
            End Get
            Set
                Me.totalNetChargeWithDutiesAndTaxesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is one element per leg, written flat with no wrapper. This is Nothing when the
        ''' reply lists no legs. The leg order is the element order in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentLegRateDetails")>  _
        Public Property ShipmentLegRateDetails() As ShipmentLegRateDetail()
            Get
                Return Me.shipmentLegRateDetailsField
            End Get
            Set
                Me.shipmentLegRateDetailsField = value
            End Set
        End Property
        
        Public Property FreightRateDetail() As FreightRateDetail
            Get
                Return Me.freightRateDetailField
            End Get
            Set
                Me.freightRateDetailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' These are flat Surcharges elements. TotalSurcharges is not recomputed when this array
        ''' changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry is its own DutiesAndTaxes element. It is separate from Taxes, and neither
        ''' array is summed into TotalDutiesAndTaxes by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DutiesAndTaxes")>  _
        Public Property DutiesAndTaxes() As EdtCommodityTax()
            Get
                Return Me.dutiesAndTaxesField
            End Get
            Set
                Me.dutiesAndTaxesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This and TotalVariableHandlingCharges are separate objects. Setting one never fills in
        ''' the other.
        ''' </summary>
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
        
        Public Property TotalVariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.totalVariableHandlingChargesField
            End Get
            Set
                Me.totalVariableHandlingChargesField = value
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
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class CurrencyExchangeRate
        Inherits Object
        
        ''' <summary>
        ''' FromCurrency and IntoCurrency are plain Strings and are not checked against any code
        ''' list. Rate is the only member that needs a Specified flag.
        ''' </summary>
        Private fromCurrencyField As String
        
        Private intoCurrencyField As String
        
        Private rateField As Decimal
        
        Private rateFieldSpecified As Boolean
        
        Public Property FromCurrency() As String
            Get
                Return Me.fromCurrencyField
            End Get
            Set
                Me.fromCurrencyField = value
            End Set
        End Property
        
        Public Property IntoCurrency() As String
            Get
                Return Me.intoCurrencyField
            End Get
            Set
                Me.intoCurrencyField = value
            End Set
        End Property
        
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rate is a Decimal and cannot be Nothing. A missing rate therefore reads as 0 with this
        ''' flag False, while a real 0 comes with the flag True. Check the flag before dividing by
        ''' Rate or multiplying by it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateSpecified() As Boolean
            Get
                Return Me.rateFieldSpecified
            End Get
            Set
                Me.rateFieldSpecified = value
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
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class FreightRateDetail
        Inherits Object
        
        ''' <summary>
        ''' QuoteType and BaseChargeCalculation are enums, so they are read only through their
        ''' Specified flags. The two arrays use Nothing to mean absent.
        ''' </summary>
        Private quoteNumberField As String
        
        Private quoteTypeField As FreightRateQuoteType
        
        Private quoteTypeFieldSpecified As Boolean
        
        Private baseChargeCalculationField As FreightBaseChargeCalculationType
        
        Private baseChargeCalculationFieldSpecified As Boolean
        
        Private baseChargesField() As FreightBaseCharge
        
        Private notationsField() As FreightRateNotation
        
        ''' <summary>
        ''' Nothing omits the quote number; an empty String still writes an element.
        ''' </summary>
        Public Property QuoteNumber() As String
            Get
                Return Me.quoteNumberField
            End Get
            Set
                Me.quoteNumberField = value
            End Set
        End Property
        
        Public Property QuoteType() As FreightRateQuoteType
            Get
                Return Me.quoteTypeField
            End Get
            Set
                Me.quoteTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuoteTypeSpecified() As Boolean
            Get
                Return Me.quoteTypeFieldSpecified
            End Get
            Set
                Me.quoteTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property BaseChargeCalculation() As FreightBaseChargeCalculationType
            Get
                Return Me.baseChargeCalculationField
            End Get
            Set
                Me.baseChargeCalculationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BaseChargeCalculationSpecified() As Boolean
            Get
                Return Me.baseChargeCalculationFieldSpecified
            End Get
            Set
                Me.baseChargeCalculationFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each charge is a separate BaseCharges element with no wrapper. The array stays Nothing
        ''' when none are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BaseCharges")>  _
        Public Property BaseCharges() As FreightBaseCharge()
            Get
                Return Me.baseChargesField
            End Get
            Set
                Me.baseChargesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Notations follow the same flat layout as BaseCharges. Nothing means the message had
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Notations")>  _
        Public Property Notations() As FreightRateNotation()
            Get
                Return Me.notationsField
            End Get
            Set
                Me.notationsField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipmentLegRateDetail
        Inherits Object
        
        ''' <summary>
        ''' This repeats the members of ShipmentRateDetail and adds the Leg* origin and destination
        ''' fields. It has no ShipmentLegRateDetails of its own, so legs cannot nest. Keep the
        ''' shared members in the same order as ShipmentRateDetail if the two are meant to produce
        ''' matching layouts.
        ''' </summary>
        Private legDescriptionField As String
        
        Private legOriginField As Address
        
        Private legOriginLocationIdField As String
        
        Private legDestinationField As Address
        
        Private legDestinationLocationIdField As String
        
        Private rateTypeField As ReturnedRateType
        
        Private rateTypeFieldSpecified As Boolean
        
        Private rateScaleField As String
        
        Private rateZoneField As String
        
        Private pricingCodeField As PricingCodeType
        
        Private pricingCodeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        Private currencyExchangeRateField As CurrencyExchangeRate
        
        Private specialRatingAppliedField() As SpecialRatingAppliedType
        
        Private dimDivisorField As String
        
        Private dimDivisorTypeField As RateDimensionalDivisorType
        
        Private dimDivisorTypeFieldSpecified As Boolean
        
        Private fuelSurchargePercentField As Decimal
        
        Private fuelSurchargePercentFieldSpecified As Boolean
        
        Private totalBillingWeightField As Weight
        
        Private totalDimWeightField As Weight
        
        Private totalBaseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private totalNetFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private totalNetFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private totalNetChargeField As Money
        
        Private totalRebatesField As Money
        
        Private totalDutiesAndTaxesField As Money
        
        Private totalNetChargeWithDutiesAndTaxesField As Money
        
        Private freightRateDetailField As FreightRateDetail
        
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private dutiesAndTaxesField() As EdtCommodityTax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
        Private totalVariableHandlingChargesField As VariableHandlingCharges
        
        Public Property LegDescription() As String
            Get
                Return Me.legDescriptionField
            End Get
            Set
                Me.legDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address is a reference type. Nothing omits LegOrigin, and LegOriginLocationId is carried
        ''' separately and not derived from it.
        ''' </summary>
        Public Property LegOrigin() As Address
            Get
                Return Me.legOriginField
            End Get
            Set
                Me.legOriginField = value
            End Set
        End Property
        
        Public Property LegOriginLocationId() As String
            Get
                Return Me.legOriginLocationIdField
            End Get
            Set
                Me.legOriginLocationIdField = value
            End Set
        End Property
        
        Public Property LegDestination() As Address
            Get
                Return Me.legDestinationField
            End Get
            Set
                Me.legDestinationField = value
            End Set
        End Property
        
        Public Property LegDestinationLocationId() As String
            Get
                Return Me.legDestinationLocationIdField
            End Get
            Set
                Me.legDestinationLocationIdField = value
            End Set
        End Property
        
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the same rule as ShipmentRateDetail.RateTypeSpecified, applied per leg.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property RateScale() As String
            Get
                Return Me.rateScaleField
            End Get
            Set
                Me.rateScaleField = value
            End Set
        End Property
        
        Public Property RateZone() As String
            Get
                Return Me.rateZoneField
            End Get
            Set
                Me.rateZoneField = value
            End Set
        End Property
        
        Public Property PricingCode() As PricingCodeType
            Get
                Return Me.pricingCodeField
            End Get
            Set
                Me.pricingCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PricingCodeSpecified() As Boolean
            Get
                Return Me.pricingCodeFieldSpecified
            End Get
            Set
                Me.pricingCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property CurrencyExchangeRate() As CurrencyExchangeRate
            Get
                Return Me.currencyExchangeRateField
            End Get
            Set
                Me.currencyExchangeRateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SpecialRatingApplied")>  _
        Public Property SpecialRatingApplied() As SpecialRatingAppliedType()
            Get
                Return Me.specialRatingAppliedField
            End Get
            Set
                Me.specialRatingAppliedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DimDivisor() As String
            Get
                Return Me.dimDivisorField
            End Get
            Set
                Me.dimDivisorField = value
            End Set
        End Property
        
        Public Property DimDivisorType() As RateDimensionalDivisorType
            Get
                Return Me.dimDivisorTypeField
            End Get
            Set
                Me.dimDivisorTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This gates DimDivisorType for this leg only. The shipment-level flag has no effect here.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DimDivisorTypeSpecified() As Boolean
            Get
                Return Me.dimDivisorTypeFieldSpecified
            End Get
            Set
                Me.dimDivisorTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property FuelSurchargePercent() As Decimal
            Get
                Return Me.fuelSurchargePercentField
            End Get
            Set
                Me.fuelSurchargePercentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Per-leg fuel percent. It is written only while this is True, so a real 0 needs the flag
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FuelSurchargePercentSpecified() As Boolean
            Get
                Return Me.fuelSurchargePercentFieldSpecified
            End Get
            Set
                Me.fuelSurchargePercentFieldSpecified = value
            End Set
        End Property
        
        Public Property TotalBillingWeight() As Weight
            Get
                Return Me.totalBillingWeightField
            End Get
            Set
                Me.totalBillingWeightField = value
            End Set
        End Property
        
        Public Property TotalDimWeight() As Weight
            Get
                Return Me.totalDimWeightField
            End Get
            Set
                Me.totalDimWeightField = value
            End Set
        End Property
        
        Public Property TotalBaseCharge() As Money
            Get
                Return Me.totalBaseChargeField
            End Get
            Set
                Me.totalBaseChargeField = value
            End Set
        End Property
        
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        Public Property TotalNetFreight() As Money
            Get
                Return Me.totalNetFreightField
            End Get
            Set
                Me.totalNetFreightField = value
            End Set
        End Property
        
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        Public Property TotalNetFedExCharge() As Money
            Get
                Return Me.totalNetFedExChargeField
            End Get
            Set
                Me.totalNetFedExChargeField = value
            End Set
        End Property
        
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetCharge() As Money
            Get
                Return Me.totalNetChargeField
            End Get
            Set
                Me.totalNetChargeField = value
            End Set
        End Property
        
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        Public Property TotalDutiesAndTaxes() As Money
            Get
                Return Me.totalDutiesAndTaxesField
            End Get
            Set
                Me.totalDutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetChargeWithDutiesAndTaxes() As Money
            Get
                Return Me.totalNetChargeWithDutiesAndTaxesField
            End Get
            Set
                Me.totalNetChargeWithDutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property FreightRateDetail() As FreightRateDetail
            Get
                Return Me.freightRateDetailField
            End Get
            Set
                Me.freightRateDetailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DutiesAndTaxes")>  _
        Public Property DutiesAndTaxes() As EdtCommodityTax()
            Get
                Return Me.dutiesAndTaxesField
            End Get
            Set
                Me.dutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
        
        Public Property TotalVariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.totalVariableHandlingChargesField
            End Get
            Set
                Me.totalVariableHandlingChargesField = value
            End Set
        End Property
    End Class
    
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightBaseChargeCalculationType
        
        BEYOND
        
        LINE_ITEMS
        
        UNIT_PRICING
    End Enum
    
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightChargeBasisType
        
        ''' <summary>
        ''' CWT is 0 and is the unset value.
        ''' </summary>
        CWT
        
        FLAT
        
        MINIMUM
    End Enum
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
