Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace OpenShip
    
    ''' <summary>
    ''' Each OpenShip enum is written as its member name. Renaming a member changes the XML text and
    ''' breaks matching with the service, and an unknown literal in a reply makes deserialization
    ''' throw.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AccessorRoleType
        
        SHIPMENT_COMPLETOR
        
        SHIPMENT_INITIATOR
    End Enum
    
    ''' <summary>
    ''' An unset field of this type holds STRONG_VALIDATION, the zero member.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AddPackagesToOpenShipmentActionType
        
        STRONG_VALIDATION
        
        WEAK_VALIDATION
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AdditionalLabelsType
        
        BROKER
        
        CONSIGNEE
        
        CUSTOMS
        
        DESTINATION
        
        FREIGHT_REFERENCE
        
        MANIFEST
        
        ORIGIN
        
        RECIPIENT
        
        SHIPPER
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AlcoholRecipientType
        
        CONSUMER
        
        LICENSEE
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AssociatedAccountNumberType
        
        FEDEX_EXPRESS
        
        FEDEX_FREIGHT
        
        FEDEX_GROUND
        
        FEDEX_OFFICE
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AssociatedShipmentType
        
        ''' <summary>
        ''' The numeric values in these lists follow declaration order only, so inserting a member
        ''' shifts every later value. Never persist them as numbers.
        ''' </summary>
        COD_AND_DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
        
        COD_RETURN
        
        DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AssociatedTrackingIdType
        
        COD_AND_DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
        
        COD_RETURN
        
        CONSOLIDATION_DOCUMENTS
        
        CONSOLIDATION_MASTER
        
        DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
    End Enum
    
    ''' <summary>
    ''' The zero member is ALLOW_ASYNCHRONOUS, so an unset value of this type means that member.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AsynchronousProcessingOptionType
        
        ALLOW_ASYNCHRONOUS
        
        ASYNCHRONOUS_ONLY
        
        SYNCHRONOUS_ONLY
    End Enum
    
    ''' <summary>
    ''' Reports which path the service took. Read it from the reply rather than assuming it matches
    ''' the option requested.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AsynchronousProcessingResultType
        
        ASYNCHRONOUSLY_PROCESSED
        
        SYNCHRONOUSLY_PROCESSED
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum B13AFilingOptionType
        
        FEDEX_TO_STAMP
        
        FILED_ELECTRONICALLY
        
        MANUALLY_ATTACHED
        
        NOT_REQUIRED
        
        SUMMARY_REPORTING
    End Enum
    
    ''' <summary>
    ''' Member names such as CODE128_WIDEBAR must stay exactly as listed, underscores included, to
    ''' match the schema literals.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum BarcodeSymbologyType
        
        CODABAR
        
        CODE128
        
        CODE128B
        
        CODE128C
        
        CODE128_WIDEBAR
        
        CODE39
        
        CODE93
        
        I2OF5
        
        PDF417
        
        POSTNET
        
        QR_CODE
        
        UCC128
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum BinaryBarcodeType
        
        ''' <summary>
        ''' Single member, so every value of this type, including the default, is COMMON_2D.
        ''' </summary>
        COMMON_2D
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum BrokerType
        
        EXPORT
        
        IMPORT
    End Enum
    
    ''' <summary>
    ''' These codes are passed through as text and are not interpreted here.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum CarrierCodeType
        
        FDXC
        
        FDXE
        
        FDXG
        
        FXCC
        
        FXFR
        
        FXSP
    End Enum
    
    ''' <summary>
    ''' The zero member is CURRENT_PACKAGE, so an unset value selects it.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum ChargeBasisLevelType
        
        CURRENT_PACKAGE
        
        SUM_OF_PACKAGES
    End Enum
    
End Namespace
