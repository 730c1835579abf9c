Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
<System.SerializableAttribute()>  _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum BarcodeSymbologyType
    
    ''' <summary>
    ''' Incoming text is matched to a member name case-sensitively. Text with no matching member
    ''' makes XmlSerializer throw InvalidOperationException, so one unknown symbology fails the
    ''' read of the whole response.
    ''' </summary>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
<System.SerializableAttribute()>  _
<System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum BinaryBarcodeType
    
    ''' <summary>
    ''' This is the only member, so it is also the zero default. A field of this type cannot
    ''' tell "not chosen" apart from COMMON_2D.
    ''' </summary>
    COMMON_2D
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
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
<System.SerializableAttribute()>  _
<System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum WeightUnits
    
    '''<remarks/>
    KG
    
    '''<remarks/>
    LB
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
<System.SerializableAttribute()>  _
<System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/scanposting/v3")>  _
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/scanposting/v3")>  _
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class DeliveredPackageEvent
    
    Private packagesField() As DeliveredPackageEventDetail
    
    Private signatureDetailField As DeliveredPackageSignatureDetail
    
    Private signedByField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Packages")>  _
    Public Property Packages() As DeliveredPackageEventDetail()
        Get
            Return Me.packagesField
        End Get
        Set
            Me.packagesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SignatureDetail() As DeliveredPackageSignatureDetail
        Get
            Return Me.signatureDetailField
        End Get
        Set
            Me.signatureDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SignedBy() As String
        Get
            Return Me.signedByField
        End Get
        Set
            Me.signedByField = value
        End Set
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum OperatingCompanyType
    
    '''<remarks/>
    FEDEX_EXPRESS
    
    '''<remarks/>
    FEDEX_FREIGHT
    
    '''<remarks/>
    FEDEX_GROUND
    
    '''<remarks/>
    FEDEX_OFFICE
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum BarcodeHandlingType
    
    '''<remarks/>
    DAMAGED
    
    '''<remarks/>
    MISSORTED
    
    '''<remarks/>
    NO_LABEL
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum BarcodeEntryType
    
    '''<remarks/>
    MANUAL
    
    '''<remarks/>
    SCANNED
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum BarcodeFormatType
    
    '''<remarks/>
    BINARY
    
    '''<remarks/>
    [STRING]
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum EventCapturingAgentType
    
    '''<remarks/>
    AGENT
    
    '''<remarks/>
    COURIER
    
    '''<remarks/>
    CUSTOMER
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum OperationalEventType
    
    '''<remarks/>
    DELIVERED
    
    '''<remarks/>
    HELD_AT_LOCATION
    
    '''<remarks/>
    PICKED_UP
    
    '''<remarks/>
    TENDERED
    
    '''<remarks/>
    TRANSFERRED
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum PackageDeliveryEventStatusType
    
    '''<remarks/>
    DELIVERED
    
    '''<remarks/>
    REFUSED
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum DeliveredPackageEventAttributeType
    
    '''<remarks/>
    ADULT_SIGNATURE_OBTAINED
    
    '''<remarks/>
    ID_VERIFIED
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum RefusedPackageDeliveryReasonType
    
    '''<remarks/>
    DAMAGED
    
    '''<remarks/>
    NOT_ORDERED
    
    '''<remarks/>
    OTHER
    
    '''<remarks/>
    WRONG_RECIPIENT
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum SignatureImageType
    
    '''<remarks/>
    JPEG
    
    '''<remarks/>
    PNG
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum PublishDeliveryEventProcessingOptionType
    
    '''<remarks/>
    VALIDATE_ONLY
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum PublishTenderedPackageEventProcessingOptionType
    
    '''<remarks/>
    VALIDATE_ONLY
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum PublishTransferAcceptanceEventProcessingOptionType
    
    '''<remarks/>
    VALIDATE_ONLY
End Enum


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum PublishTransferEventProcessingOptionType
    
    '''<remarks/>
    VALIDATE_ONLY
End Enum

''''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub publishDeliveryEventCompletedEventHandler(ByVal sender As Object, ByVal e As publishDeliveryEventCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class publishDeliveryEventCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishDeliveryEventReply
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PublishDeliveryEventReply)
        End Get
    End Property
End Class

''''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub publishTransferAcceptanceEventCompletedEventHandler(ByVal sender As Object, ByVal e As publishTransferAcceptanceEventCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class publishTransferAcceptanceEventCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishTransferAcceptanceEventReply
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PublishTransferAcceptanceEventReply)
        End Get
    End Property
End Class

''''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub publishTenderedPackageEventCompletedEventHandler(ByVal sender As Object, ByVal e As publishTenderedPackageEventCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class publishTenderedPackageEventCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishTenderedPackageEventReply
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PublishTenderedPackageEventReply)
        End Get
    End Property
End Class

''''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub publishInventoryEventCompletedEventHandler(ByVal sender As Object, ByVal e As publishInventoryEventCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class publishInventoryEventCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishInventoryEventReply
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PublishInventoryEventReply)
        End Get
    End Property
End Class

''''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub publishTransferEventCompletedEventHandler(ByVal sender As Object, ByVal e As publishTransferEventCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class publishTransferEventCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishTransferEventReply
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PublishTransferEventReply)
        End Get
    End Property
End Class
