' Declares shared types for a web service client. The TransactionType enum is serialized into the
' service's XML namespace. Four handler signatures each take a sender and a typed result object,
' covering completion of UpdatePaymentInformation and VoideVSLabel in plain and XML forms. Option
' Strict Off permits late binding and implicit narrowing here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EwsLabelService
    
    ''' <summary>
    ''' XmlSerializer writes enum values by member name, so PRINT and PURCHASE appear as text, not
    ''' numbers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum TransactionType
        
        PRINT
        
        PURCHASE
    End Enum
    
    ''' <summary>
    ''' Subscribers must match this exact signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdatePaymentInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePaymentInformationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdatePaymentInformationXMLCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePaymentInformationXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub VoideVSLabelCompletedEventHandler(ByVal sender As Object, ByVal e As VoideVSLabelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub VoideVSLabelXMLCompletedEventHandler(ByVal sender As Object, ByVal e As VoideVSLabelXMLCompletedEventArgs)
    
End Namespace
