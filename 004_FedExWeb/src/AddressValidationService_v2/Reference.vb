Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AddressValidationService_v2
    
    ''' <summary>
    ''' Serialized as the member name text. A reply literal not listed here makes deserialization
    ''' throw. An unset field of this type holds BUSINESS (0), not UNKNOWN.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Enum FedExAddressClassificationType
        
        BUSINESS
        
        MIXED
        
        RESIDENTIAL
        
        UNKNOWN
    End Enum
    
    ''' <summary>
    ''' Values follow alphabetical declaration order, not severity: ERROR = 0 and WARNING = 4.
    ''' Compare by member, never by number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Enum NotificationSeverityType
        
        ''' <summary>
        ''' Brackets are needed because ERROR is a VB keyword. The XML text is still ERROR.
        ''' </summary>
        [ERROR]
        
        FAILURE
        
        NOTE
        
        SUCCESS
        
        WARNING
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Enum OperationalAddressStateType
        
        NORMALIZED
        
        RAW
        
        STANDARDIZED
    End Enum
    
    ''' <summary>
    ''' Handler shape for the asynchronous addressValidation call. e carries its outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub addressValidationCompletedEventHandler(ByVal sender As Object, ByVal e As addressValidationCompletedEventArgs)
End Namespace
