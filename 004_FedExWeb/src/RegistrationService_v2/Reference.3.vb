Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RegistrationService_v2
    
    ''' <summary>
    ''' These registration enums serialize by member name under the namespace in XmlTypeAttribute,
    ''' so a rename changes the XML and an unlisted incoming name makes deserialization throw. ERROR
    ''' is a Visual Basic keyword, so the member is written as [ERROR]; the brackets only escape the
    ''' identifier, and the XML text stays ERROR. NotificationSeverityType is alphabetical, so its
    ''' integers do not rank severity: ERROR is 0, FAILURE is 1 and SUCCESS is 3. The three
    ''' delegates are the completion callback signatures for the asynchronous register, subscription
    ''' and version capture calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/registration/v7")>  _
    Public Enum CspType
        
        '''<remarks/>
        CERTIFIED_SOLUTION_PROVIDER
        
        '''<remarks/>
        HTML_WEB_SERVICES_TOOL
        
        '''<remarks/>
        TRADITIONAL_API
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/registration/v7")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/registration/v7")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/registration/v7")>  _
    Public Enum SubscriptionServiceType
        
        '''<remarks/>
        EXPRESS_SHIPPING
        
        '''<remarks/>
        GROUND_SHIPPING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/registration/v7")>  _
    Public Enum WebServiceCategoryType
        
        '''<remarks/>
        OFFICE_AND_PRINT
        
        '''<remarks/>
        SHIPPING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub registerWebUserCompletedEventHandler(ByVal sender As Object, ByVal e As registerWebUserCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub subscriptionCompletedEventHandler(ByVal sender As Object, ByVal e As subscriptionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub versionCaptureCompletedEventHandler(ByVal sender As Object, ByVal e As versionCaptureCompletedEventArgs)
    
End Namespace
