Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Client for the scan-posting SOAP endpoint. Each operation has a blocking form and an Async
''' form. The blocking form throws on failure. The Async form reports the outcome through its
''' Completed event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ScanPostingServiceSoapBinding", [Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class ScanPostingService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each operation's completion callback is built on its first async call and then reused
    ''' for every later call of that operation.
    ''' </summary>
    Private publishDeliveryEventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private publishTransferAcceptanceEventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private publishTenderedPackageEventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private publishInventoryEventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private publishTransferEventOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True once the caller has set UseDefaultCredentials, or when the starting URL was not
    ''' local. While it stays false, moving Url off a local address turns default credentials
    ''' back off.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' The endpoint comes from application settings, so changing that entry redirects every new
    ''' instance. This first assignment goes through the shadowed Url while MyBase.Url is still
    ''' empty, so the credential check in the setter does nothing here.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.HoldAtLocation_ScanPostingService_ScanPostingService
        ' A localhost URL on port 1024 or higher gets the caller's Windows credentials
        ' automatically. The grant is marked implicit so that a later Url change can withdraw
        ' it.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' Any other starting URL is treated as an explicit choice, so later Url changes
            ' never alter UseDefaultCredentials.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the base Url so credential handling follows the endpoint. Code that holds this
    ''' object typed as SoapHttpClientProtocol reaches the base setter and skips this logic.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Written to MyBase so that the explicit flag stays false.
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed so that any assignment, even of the current value, counts as explicit and stops
    ''' later Url changes from touching it.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' The Completed events fire only when a handler is attached. An async call started with no
    ''' handler finishes silently, failures included.
    ''' </summary>
    Public Event publishDeliveryEventCompleted As publishDeliveryEventCompletedEventHandler
    
    Public Event publishTransferAcceptanceEventCompleted As publishTransferAcceptanceEventCompletedEventHandler
    
    Public Event publishTenderedPackageEventCompleted As publishTenderedPackageEventCompletedEventHandler
    
    Public Event publishInventoryEventCompleted As publishInventoryEventCompletedEventHandler
    
    Public Event publishTransferEventCompleted As publishTransferEventCompletedEventHandler
    
    ''' <summary>
    ''' Document-literal with Bare parameters means the request object itself becomes the body
    ''' element. That element is named after the parameter, PublishDeliveryEventRequest, in the
    ''' v3 namespace. Renaming the parameter renames the element. The SOAPAction string must
    ''' match the service binding exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/scanposting/v3/publishDeliveryEvent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function publishDeliveryEvent(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")> ByVal PublishDeliveryEventRequest As PublishDeliveryEventRequest) As <System.Xml.Serialization.XmlElementAttribute("PublishDeliveryEventReply", [Namespace]:="http://fedex.com/ws/scanposting/v3")> PublishDeliveryEventReply
        ' Blocks the calling thread until the reply arrives. A SOAP fault surfaces as
        ' SoapException and a transport failure as WebException.
        Dim results() As Object = Me.Invoke("publishDeliveryEvent", New Object() {PublishDeliveryEventRequest})
        ' Bare style yields a single result, the reply element, at index 0.
        Return CType(results(0),PublishDeliveryEventReply)
    End Function
    
    Public Overloads Sub publishDeliveryEventAsync(ByVal PublishDeliveryEventRequest As PublishDeliveryEventRequest)
        Me.publishDeliveryEventAsync(PublishDeliveryEventRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is handed back in the Completed event args and is the key CancelAsync uses.
    ''' Give each concurrently pending call its own object.
    ''' </summary>
    Public Overloads Sub publishDeliveryEventAsync(ByVal PublishDeliveryEventRequest As PublishDeliveryEventRequest, ByVal userState As Object)
        ' The delegate is created once and cached, so repeated calls do not allocate a new
        ' callback.
        If (Me.publishDeliveryEventOperationCompleted Is Nothing) Then
            Me.publishDeliveryEventOperationCompleted = AddressOf Me.OnpublishDeliveryEventOperationCompleted
        End If
        ' Returns at once. Completion is posted through the synchronization context current at
        ' this call, so a call started on a Windows Forms UI thread runs its handlers on that
        ' thread.
        Me.InvokeAsync("publishDeliveryEvent", New Object() {PublishDeliveryEventRequest}, Me.publishDeliveryEventOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Error, Cancelled and UserState pass through unchanged. Handlers must check Error and
    ''' Cancelled before using the results.
    ''' </summary>
    Private Sub OnpublishDeliveryEventOperationCompleted(ByVal arg As Object)
        ' publishDeliveryEventCompletedEvent is the hidden backing field that VB declares for
        ' the event. It is Nothing while no handler is attached.
        If (Not (Me.publishDeliveryEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent publishDeliveryEventCompleted(Me, New publishDeliveryEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same contract as publishDeliveryEvent. The body element takes the parameter's name, and
    ''' the SOAPAction must match the binding.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/scanposting/v3/publishTransferAcceptanceEvent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function publishTransferAcceptanceEvent(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")> ByVal PublishTransferAcceptanceEventRequest As PublishTransferAcceptanceEventRequest) As <System.Xml.Serialization.XmlElementAttribute("PublishTransferAcceptanceEventReply", [Namespace]:="http://fedex.com/ws/scanposting/v3")> PublishTransferAcceptanceEventReply
        Dim results() As Object = Me.Invoke("publishTransferAcceptanceEvent", New Object() {PublishTransferAcceptanceEventRequest})
        Return CType(results(0),PublishTransferAcceptanceEventReply)
    End Function
    
    Public Overloads Sub publishTransferAcceptanceEventAsync(ByVal PublishTransferAcceptanceEventRequest As PublishTransferAcceptanceEventRequest)
        Me.publishTransferAcceptanceEventAsync(PublishTransferAcceptanceEventRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same async pattern as publishDeliveryEventAsync: one cached callback, with userState as
    ''' the cancellation key.
    ''' </summary>
    Public Overloads Sub publishTransferAcceptanceEventAsync(ByVal PublishTransferAcceptanceEventRequest As PublishTransferAcceptanceEventRequest, ByVal userState As Object)
        If (Me.publishTransferAcceptanceEventOperationCompleted Is Nothing) Then
            Me.publishTransferAcceptanceEventOperationCompleted = AddressOf Me.OnpublishTransferAcceptanceEventOperationCompleted
        End If
        Me.InvokeAsync("publishTransferAcceptanceEvent", New Object() {PublishTransferAcceptanceEventRequest}, Me.publishTransferAcceptanceEventOperationCompleted, userState)
    End Sub
    
    Private Sub OnpublishTransferAcceptanceEventOperationCompleted(ByVal arg As Object)
        If (Not (Me.publishTransferAcceptanceEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent publishTransferAcceptanceEventCompleted(Me, New publishTransferAcceptanceEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same Bare-body contract. The element is named PublishTenderedPackageEventRequest after
    ''' the parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/scanposting/v3/publishTenderedPackageEvent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function publishTenderedPackageEvent(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")> ByVal PublishTenderedPackageEventRequest As PublishTenderedPackageEventRequest) As <System.Xml.Serialization.XmlElementAttribute("PublishTenderedPackageEventReply", [Namespace]:="http://fedex.com/ws/scanposting/v3")> PublishTenderedPackageEventReply
        Dim results() As Object = Me.Invoke("publishTenderedPackageEvent", New Object() {PublishTenderedPackageEventRequest})
        Return CType(results(0),PublishTenderedPackageEventReply)
    End Function
    
    Public Overloads Sub publishTenderedPackageEventAsync(ByVal PublishTenderedPackageEventRequest As PublishTenderedPackageEventRequest)
        Me.publishTenderedPackageEventAsync(PublishTenderedPackageEventRequest, Nothing)
    End Sub
    
    Public Overloads Sub publishTenderedPackageEventAsync(ByVal PublishTenderedPackageEventRequest As PublishTenderedPackageEventRequest, ByVal userState As Object)
        If (Me.publishTenderedPackageEventOperationCompleted Is Nothing) Then
            Me.publishTenderedPackageEventOperationCompleted = AddressOf Me.OnpublishTenderedPackageEventOperationCompleted
        End If
        Me.InvokeAsync("publishTenderedPackageEvent", New Object() {PublishTenderedPackageEventRequest}, Me.publishTenderedPackageEventOperationCompleted, userState)
    End Sub
    
    Private Sub OnpublishTenderedPackageEventOperationCompleted(ByVal arg As Object)
        If (Not (Me.publishTenderedPackageEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent publishTenderedPackageEventCompleted(Me, New publishTenderedPackageEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same Bare-body contract. The element is named PublishInventoryEventRequest after the
    ''' parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/scanposting/v3/publishInventoryEvent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function publishInventoryEvent(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")> ByVal PublishInventoryEventRequest As PublishInventoryEventRequest) As <System.Xml.Serialization.XmlElementAttribute("PublishInventoryEventReply", [Namespace]:="http://fedex.com/ws/scanposting/v3")> PublishInventoryEventReply
        Dim results() As Object = Me.Invoke("publishInventoryEvent", New Object() {PublishInventoryEventRequest})
        Return CType(results(0),PublishInventoryEventReply)
    End Function
    
    Public Overloads Sub publishInventoryEventAsync(ByVal PublishInventoryEventRequest As PublishInventoryEventRequest)
        Me.publishInventoryEventAsync(PublishInventoryEventRequest, Nothing)
    End Sub
    
    Public Overloads Sub publishInventoryEventAsync(ByVal PublishInventoryEventRequest As PublishInventoryEventRequest, ByVal userState As Object)
        If (Me.publishInventoryEventOperationCompleted Is Nothing) Then
            Me.publishInventoryEventOperationCompleted = AddressOf Me.OnpublishInventoryEventOperationCompleted
        End If
        Me.InvokeAsync("publishInventoryEvent", New Object() {PublishInventoryEventRequest}, Me.publishInventoryEventOperationCompleted, userState)
    End Sub
    
    Private Sub OnpublishInventoryEventOperationCompleted(ByVal arg As Object)
        If (Not (Me.publishInventoryEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent publishInventoryEventCompleted(Me, New publishInventoryEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same Bare-body contract. The reply is read as PublishTransferEventReply, whose Results
    ''' hold one entry per package.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/scanposting/v3/publishTransferEvent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function publishTransferEvent(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")> ByVal PublishTransferEventRequest As PublishTransferEventRequest) As <System.Xml.Serialization.XmlElementAttribute("PublishTransferEventReply", [Namespace]:="http://fedex.com/ws/scanposting/v3")> PublishTransferEventReply
        Dim results() As Object = Me.Invoke("publishTransferEvent", New Object() {PublishTransferEventRequest})
        Return CType(results(0),PublishTransferEventReply)
    End Function
    
    Public Overloads Sub publishTransferEventAsync(ByVal PublishTransferEventRequest As PublishTransferEventRequest)
        Me.publishTransferEventAsync(PublishTransferEventRequest, Nothing)
    End Sub
    
    Public Overloads Sub publishTransferEventAsync(ByVal PublishTransferEventRequest As PublishTransferEventRequest, ByVal userState As Object)
        If (Me.publishTransferEventOperationCompleted Is Nothing) Then
            Me.publishTransferEventOperationCompleted = AddressOf Me.OnpublishTransferEventOperationCompleted
        End If
        Me.InvokeAsync("publishTransferEvent", New Object() {PublishTransferEventRequest}, Me.publishTransferEventOperationCompleted, userState)
    End Sub
    
    Private Sub OnpublishTransferEventOperationCompleted(ByVal arg As Object)
        If (Not (Me.publishTransferEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent publishTransferEventCompleted(Me, New publishTransferEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancels only the pending call that was started with the same userState object.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' Relative or malformed text throws UriFormatException here, and the constructor and
        ' the Url setter let it propagate.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

''' <summary>
''' Body of the delivery request. Reference-type members left as Nothing are omitted from the
''' XML, so whether each one is required is up to the service.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishDeliveryEventRequest
    
    Private webAuthenticationDetailField As WebAuthenticationDetail
    
    Private clientDetailField As ClientDetail
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private processingOptionsField() As PublishDeliveryEventProcessingOptionType
    
    Private eventCaptureDetailField As EventCaptureDetail
    
    Private eventField As DeliveredPackageEvent
    
    Public Property WebAuthenticationDetail() As WebAuthenticationDetail
        Get
            Return Me.webAuthenticationDetailField
        End Get
        Set
            Me.webAuthenticationDetailField = value
        End Set
    End Property
    
    Public Property ClientDetail() As ClientDetail
        Get
            Return Me.clientDetailField
        End Get
        Set
            Me.clientDetailField = value
        End Set
    End Property
    
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this as Nothing omits the element. Assign New VersionId to send the default
    ''' identifiers it carries.
    ''' </summary>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a ProcessingOptions wrapper with one Options child per entry. Nothing
    ''' omits the wrapper, and an empty array writes an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
    Public Property ProcessingOptions() As PublishDeliveryEventProcessingOptionType()
        Get
            Return Me.processingOptionsField
        End Get
        Set
            Me.processingOptionsField = value
        End Set
    End Property
    
    Public Property EventCaptureDetail() As EventCaptureDetail
        Get
            Return Me.eventCaptureDetailField
        End Get
        Set
            Me.eventCaptureDetailField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Bracketed because Event is a VB keyword. The XML element is still named Event.
    ''' </summary>
    Public Property [Event]() As DeliveredPackageEvent
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class

''' <summary>
''' Two credential pairs that travel inside the request body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class WebAuthenticationDetail
    
    Private parentCredentialField As WebAuthenticationCredential
    
    Private userCredentialField As WebAuthenticationCredential
    
    Public Property ParentCredential() As WebAuthenticationCredential
        Get
            Return Me.parentCredentialField
        End Get
        Set
            Me.parentCredentialField = value
        End Set
    End Property
    
    Public Property UserCredential() As WebAuthenticationCredential
        Get
            Return Me.userCredentialField
        End Get
        Set
            Me.userCredentialField = value
        End Set
    End Property
End Class

''' <summary>
''' Key and Password are written as plain text elements in the SOAP body, so anything that logs
''' the request XML records them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class WebAuthenticationCredential
    
    Private keyField As String
    
    Private passwordField As String
    
    Public Property Key() As String
        Get
            Return Me.keyField
        End Get
        Set
            Me.keyField = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to publishTransferEvent. HighestSeverity has no Specified flag, so a missing element
''' reads as the enum's default value rather than as absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTransferEventReply
    
    Private highestSeverityField As NotificationSeverityType
    
    Private notificationsField() As Notification
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private resultsField() As PackageEventResult
    
    Public Property HighestSeverity() As NotificationSeverityType
        Get
            Return Me.highestSeverityField
        End Get
        Set
            Me.highestSeverityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' One Notifications element per entry, with no wrapper. When the reply carries none, the
    ''' array stays Nothing rather than empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
    Public Property Notifications() As Notification()
        Get
            Return Me.notificationsField
        End Get
        Set
            Me.notificationsField = value
        End Set
    End Property
    
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same repeating layout as Notifications. It is Nothing when the reply lists no results.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Results")>  _
    Public Property Results() As PackageEventResult()
        Get
            Return Me.resultsField
        End Get
        Set
            Me.resultsField = value
        End Set
    End Property
End Class

''' <summary>
''' One service message. Each of its reference fields may be Nothing if the element was absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class Notification
    
    Private severityField As NotificationSeverityType
    
    Private severityFieldSpecified As Boolean
    
    Private sourceField As String
    
    Private codeField As String
    
    Private messageField As String
    
    Private localizedMessageField As String
    
    Private messageParametersField() As NotificationParameter
    
    Public Property Severity() As NotificationSeverityType
        Get
            Return Me.severityField
        End Get
        Set
            Me.severityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. The serializer writes Severity only when the
    ''' flag is True, and sets it True when it reads a Severity element. Without it, an absent
    ''' Severity could not be told apart from the enum's default value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SeveritySpecified() As Boolean
        Get
            Return Me.severityFieldSpecified
        End Get
        Set
            Me.severityFieldSpecified = value
        End Set
    End Property
    
    Public Property Source() As String
        Get
            Return Me.sourceField
        End Get
        Set
            Me.sourceField = value
        End Set
    End Property
    
    Public Property Code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    Public Property Message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    Public Property LocalizedMessage() As String
        Get
            Return Me.localizedMessageField
        End Get
        Set
            Me.localizedMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeats without a wrapper, like Notifications. It is Nothing when there are no
    ''' parameters.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MessageParameters")>  _
    Public Property MessageParameters() As NotificationParameter()
        Get
            Return Me.messageParametersField
        End Get
        Set
            Me.messageParametersField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class NotificationParameter
    
    Private idField As String
    
    Private valueField As String
    
    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class TransactionDetail
    
    Private customerTransactionIdField As String
    
    Private localizationField As Localization
    
    Public Property CustomerTransactionId() As String
        Get
            Return Me.customerTransactionIdField
        End Get
        Set
            Me.customerTransactionIdField = value
        End Set
    End Property
    
    Public Property Localization() As Localization
        Get
            Return Me.localizationField
        End Get
        Set
            Me.localizationField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class Localization
    
    Private languageCodeField As String
    
    Private localeCodeField As String
    
    Public Property LanguageCode() As String
        Get
            Return Me.languageCodeField
        End Get
        Set
            Me.languageCodeField = value
        End Set
    End Property
    
    Public Property LocaleCode() As String
        Get
            Return Me.localeCodeField
        End Get
        Set
            Me.localeCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Version identifiers sent with each request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class VersionId
    
    ''' <summary>
    ''' These defaults, service "spst" at 3.0.0, match the v3 namespace that every element here
    ''' uses. A fresh VersionId already carries them, so they need overwriting only when
    ''' targeting another schema version.
    ''' </summary>
    Private serviceIdField As String = "spst"
    
    Private majorField As Integer = 3
    
    Private intermediateField As Integer = 0
    
    Private minorField As Integer = 0
    
    Public Property ServiceId() As String
        Get
            Return Me.serviceIdField
        End Get
        Set
            Me.serviceIdField = value
        End Set
    End Property
    
    Public Property Major() As Integer
        Get
            Return Me.majorField
        End Get
        Set
            Me.majorField = value
        End Set
    End Property
    
    Public Property Intermediate() As Integer
        Get
            Return Me.intermediateField
        End Get
        Set
            Me.intermediateField = value
        End Set
    End Property
    
    Public Property Minor() As Integer
        Get
            Return Me.minorField
        End Get
        Set
            Me.minorField = value
        End Set
    End Property
End Class

''' <summary>
''' Outcome for one package in a reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PackageEventResult
    
    Private trackingNumberField As String
    
    ''' <summary>
    ''' Meaningful only when OperatingCompanySpecified is True. Otherwise this holds the enum's
    ''' default value, not a value the service sent.
    ''' </summary>
    Private operatingCompanyField As OperatingCompanyType
    
    Private operatingCompanyFieldSpecified As Boolean
    
    Private barcodeHandlingsField() As BarcodeHandlingType
    
    Private operationalEventsField() As OperationalEventType
    
    Private weightField As Weight
    
    Private dimensionsField As Dimensions
    
    Public Property TrackingNumber() As String
        Get
            Return Me.trackingNumberField
        End Get
        Set
            Me.trackingNumberField = value
        End Set
    End Property
    
    Public Property OperatingCompany() As OperatingCompanyType
        Get
            Return Me.operatingCompanyField
        End Get
        Set
            Me.operatingCompanyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set True by the serializer when the element is present. A request built in code must set
    ''' it True, or OperatingCompany is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OperatingCompanySpecified() As Boolean
        Get
            Return Me.operatingCompanyFieldSpecified
        End Get
        Set
            Me.operatingCompanyFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' BarcodeHandlings and OperationalEvents each repeat without a wrapper and stay Nothing
    ''' when absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BarcodeHandlings")>  _
    Public Property BarcodeHandlings() As BarcodeHandlingType()
        Get
            Return Me.barcodeHandlingsField
        End Get
        Set
            Me.barcodeHandlingsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("OperationalEvents")>  _
    Public Property OperationalEvents() As OperationalEventType()
        Get
            Return Me.operationalEventsField
        End Get
        Set
            Me.operationalEventsField = value
        End Set
    End Property
    
    Public Property Weight() As Weight
        Get
            Return Me.weightField
        End Get
        Set
            Me.weightField = value
        End Set
    End Property
    
    Public Property Dimensions() As Dimensions
        Get
            Return Me.dimensionsField
        End Get
        Set
            Me.dimensionsField = value
        End Set
    End Property
End Class

''' <summary>
''' A weight sent or read only through its Specified flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class Weight
    
    Private unitsField As WeightUnits
    
    Private unitsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Value reaches the XML only when ValueSpecified is True. Example: setting Value to 2.5D
    ''' while leaving ValueSpecified False writes no Value element at all.
    ''' </summary>
    Private valueField As Decimal
    
    Private valueFieldSpecified As Boolean
    
    Public Property Units() As WeightUnits
        Get
            Return Me.unitsField
        End Get
        Set
            Me.unitsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule for Units. Setting Units alone leaves it out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UnitsSpecified() As Boolean
        Get
            Return Me.unitsFieldSpecified
        End Get
        Set
            Me.unitsFieldSpecified = value
        End Set
    End Property
    
    Public Property Value() As Decimal
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ValueSpecified() As Boolean
        Get
            Return Me.valueFieldSpecified
        End Get
        Set
            Me.valueFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class Dimensions
    
    ''' <summary>
    ''' Kept as String so values pass through unchanged.
    ''' </summary>
    Private lengthField As String
    
    Private widthField As String
    
    Private heightField As String
    
    Private unitsField As LinearUnits
    
    Private unitsFieldSpecified As Boolean
    
    ''' <summary>
    ''' The schema type is nonNegativeInteger, so the text must hold digits only. "12" fits;
    ''' "12.5" and "-3" do not fit the schema.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property Length() As String
        Get
            Return Me.lengthField
        End Get
        Set
            Me.lengthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property Width() As String
        Get
            Return Me.widthField
        End Get
        Set
            Me.widthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property Height() As String
        Get
            Return Me.heightField
        End Get
        Set
            Me.heightField = value
        End Set
    End Property
    
    Public Property Units() As LinearUnits
        Get
            Return Me.unitsField
        End Get
        Set
            Me.unitsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Units is written only when this is True. When reading, it is True only if the reply
    ''' included Units.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UnitsSpecified() As Boolean
        Get
            Return Me.unitsFieldSpecified
        End Get
        Set
            Me.unitsFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a single PackageEventDetail. Nothing omits the element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class TransferEventPackageDetail
    
    Private packageEventDetailField As PackageEventDetail
    
    Public Property PackageEventDetail() As PackageEventDetail
        Get
            Return Me.packageEventDetailField
        End Get
        Set
            Me.packageEventDetailField = value
        End Set
    End Property
End Class
