' Declares the callback signatures raised when asynchronous stamp operations finish, plus an
' enumeration of software identifiers that travels inside XML messages. Each delegate takes the
' sender and an event-arguments object whose type names the operation that completed.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DYMOStampsService
    
    ''' <summary>
    ''' A handler of this shape receives the sending object and the finished call's arguments; the
    ''' XML-named delegates below follow the same pattern for the XML form of each operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0")>  _
    Public Delegate Sub GetStampsCompletedEventHandler(ByVal sender As Object, ByVal e As GetStampsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0")>  _
    Public Delegate Sub GetStampsXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetStampsXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0")>  _
    Public Delegate Sub CalculateStampRatesCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateStampRatesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0")>  _
    Public Delegate Sub CalculateStampRatesXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateStampRatesXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0")>  _
    Public Delegate Sub GetStampIndiciumCompletedEventHandler(ByVal sender As Object, ByVal e As GetStampIndiciumCompletedEventArgs)
    
    ''' <summary>
    ''' XmlSerializer writes these members by name in the given XML namespace, so renaming one
    ''' changes the text sent on the wire, while reordering changes only the underlying integer
    ''' values, which start at zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum SoftwareID
        
        LabelService
        
        PictureItPostage
        
        SheetStamps
        
        RobotBuy
        
        DAZzle
        
        EndiciaForMac
        
        RSSPostage
    End Enum
    
End Namespace
