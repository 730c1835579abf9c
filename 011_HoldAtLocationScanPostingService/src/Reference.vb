' Gives the program a SOAP client for a scan-posting web service with five operations that publish
' package events (delivery, transfer acceptance, tendered package, inventory and transfer),
' together with the XML-serializable request, reply and enum types those operations carry. A
' caller fills a request object's authentication, client, transaction, version and event-capture
' parts. It then either calls the blocking method, which returns the typed reply, or the Async
' method, which later raises the matching Completed event whose typed EventArgs exposes the reply.
' The client instance holds shared state: one lazily created completion callback per operation,
' and a flag recording whether default credentials were set explicitly, which the Url setter
' reads.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Client proxy built on SoapHttpClientProtocol. The base class does the HTTP POST, builds the SOAP
''' envelope and runs XmlSerializer. This class supplies the endpoint from application settings and
''' the credential rule for localhost addresses. For each operation it adds a blocking method, two
''' Async overloads, a private completion handler and a public Completed event. Url and credential
''' state live on the instance, so every call made through one client shares them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ScanPostingServiceSoapBinding", [Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class ScanPostingService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Callback handed to InvokeAsync for delivery events. It stays Nothing until the first
    ''' publishDeliveryEventAsync call creates it, and that same delegate is reused for every later
    ''' async delivery call on this client. The four fields below follow the same lifecycle for
    ''' their own operations.
    ''' </summary>
    Private publishDeliveryEventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private publishTransferAcceptanceEventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private publishTenderedPackageEventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private publishInventoryEventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private publishTransferEventOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True once the caller, or the constructor for a non-localhost address, has fixed the
    ''' credential setting. False only while default credentials were switched on automatically for
    ''' a localhost endpoint. The Url setter reads it to decide whether moving to another address
    ''' may turn default credentials back off.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Reads the endpoint from application settings and derives the initial credential state from
    ''' it, so a new client can call the service without further setup.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Assigning Me.Url runs the Shadows setter below rather than the base property, so the
        ' localhost credential rule already applies to this first address.
        Me.Url = My.MySettings.Default.HoldAtLocation_ScanPostingService_ScanPostingService
        ' For a localhost address on port 1024 or above, the current process's default credentials
        ' are turned on automatically.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' Must come after the line above. The UseDefaultCredentials setter marks the choice as
            ' explicit; clearing the flag here records that it was automatic, which lets a later
            ' change to a non-local Url undo it.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For any other address the credential setting counts as explicit from the start, so
            ' later Url changes never alter UseDefaultCredentials.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the base Url so that assignments made through a ScanPostingService reference apply
    ''' the credential rule. Code that holds the object as a SoapHttpClientProtocol calls the base
    ''' property instead and skips the rule.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Turns default credentials off only when three tests all pass: the current address is
            ' localhost on a high port, the credentials were enabled automatically, and the new
            ' address is not such a localhost address. Example: a client constructed with a
            ' localhost URL on port 8080 has UseDefaultCredentials True and the flag False.
            ' Setting Url to another host on port 443 passes all three tests, so
            ' UseDefaultCredentials becomes False. Had the caller set UseDefaultCredentials
            ' itself, the flag would be True and the setting would be kept.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                MyBase.UseDefaultCredentials = false
            End If
            ' The base assignment comes after the test because the test reads MyBase.Url as the
            ' old address. Moving this line up would compare the new address with itself.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property so that any assignment, True or False, marks the credential choice
    ''' as the caller's. After that, the Url setter leaves the setting alone.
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
    ''' Raised from the private completion handlers when an Async call finishes, whether it
    ''' succeeded, failed or was cancelled. If no handler is attached at that moment, the reply or
    ''' error is dropped without notice.
    ''' </summary>
    Public Event publishDeliveryEventCompleted As publishDeliveryEventCompletedEventHandler
    
    Public Event publishTransferAcceptanceEventCompleted As publishTransferAcceptanceEventCompletedEventHandler
    
    Public Event publishTenderedPackageEventCompleted As publishTenderedPackageEventCompletedEventHandler
    
    Public Event publishInventoryEventCompleted As publishInventoryEventCompletedEventHandler
    
    Public Event publishTransferEventCompleted As publishTransferEventCompletedEventHandler
    
    ''' <summary>
    ''' Blocking call for delivery events. Literal use with the Bare parameter style makes the
    ''' request object itself the SOAP body element in the service namespace, and the reply is read
    ''' from a PublishDeliveryEventReply element. The first attribute argument is sent as the
    ''' SOAPAction header. Invoke waits for the HTTP response and turns a SOAP fault into a
    ''' SoapException and a transport failure into a WebException.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/scanposting/v3/publishDeliveryEvent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function publishDeliveryEvent(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")> ByVal PublishDeliveryEventRequest As PublishDeliveryEventRequest) As <System.Xml.Serialization.XmlElementAttribute("PublishDeliveryEventReply", [Namespace]:="http://fedex.com/ws/scanposting/v3")> PublishDeliveryEventReply
        ' Invoke finds this method's SOAP metadata through the name string, so the string must
        ' match the method name exactly. Renaming one without the other breaks the call at run
        ' time.
        Dim results() As Object = Me.Invoke("publishDeliveryEvent", New Object() {PublishDeliveryEventRequest})
        ' The operation has a single return value, so the reply is at index 0 of the array Invoke
        ' builds; CType only narrows it from Object to the reply type.
        Return CType(results(0),PublishDeliveryEventReply)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. A caller that needs to tell
    ''' concurrent delivery calls apart, or cancel one of them, should use the overload below.
    ''' </summary>
    Public Overloads Sub publishDeliveryEventAsync(ByVal PublishDeliveryEventRequest As PublishDeliveryEventRequest)
        Me.publishDeliveryEventAsync(PublishDeliveryEventRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the delivery call and returns at once. userState travels untouched to the Completed
    ''' event's UserState and is the key that CancelAsync uses to find this call.
    ''' </summary>
    Public Overloads Sub publishDeliveryEventAsync(ByVal PublishDeliveryEventRequest As PublishDeliveryEventRequest, ByVal userState As Object)
        ' Creates the delegate on the first async delivery call only; every later call reuses the
        ' stored one.
        If (Me.publishDeliveryEventOperationCompleted Is Nothing) Then
            Me.publishDeliveryEventOperationCompleted = AddressOf Me.OnpublishDeliveryEventOperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context, so in a UI application the
        ' completion handler below runs on the calling thread's context rather than on a network
        ' thread.
        Me.InvokeAsync("publishDeliveryEvent", New Object() {PublishDeliveryEventRequest}, Me.publishDeliveryEventOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the untyped callback from InvokeAsync to the typed publishDeliveryEventCompleted
    ''' event.
    ''' </summary>
    Private Sub OnpublishDeliveryEventOperationCompleted(ByVal arg As Object)
        ' publishDeliveryEventCompletedEvent is the hidden field that Visual Basic creates behind
        ' the event. It is Nothing when no handler is attached, and in that case the result,
        ' including any error, is discarded.
        If (Not (Me.publishDeliveryEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the typed args.
            ' Reading Result on them later rethrows a stored error, so a handler should check
            ' Error and Cancelled first.
            RaiseEvent publishDeliveryEventCompleted(Me, New publishDeliveryEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for transfer-acceptance events. The request's Event is a list of package
    ''' details, serialized inside one Event wrapper element with a Packages child for each entry.
    ''' As with the delivery call, faults surface as exceptions thrown from Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/scanposting/v3/publishTransferAcceptanceEvent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
    Public Function publishTransferAcceptanceEvent(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")> ByVal PublishTransferAcceptanceEventRequest As PublishTransferAcceptanceEventRequest) As <System.Xml.Serialization.XmlElementAttribute("PublishTransferAcceptanceEventReply", [Namespace]:="http://fedex.com/ws/scanposting/v3")> PublishTransferAcceptanceEventReply
        ' The same operation name is passed to InvokeAsync below, so both strings must change
        ' together with the method name.
        Dim results() As Object = Me.Invoke("publishTransferAcceptanceEvent", New Object() {PublishTransferAcceptanceEventRequest})
        Return CType(results(0),PublishTransferAcceptanceEventReply)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, which leaves the completion event unable to say which
    ''' acceptance call finished when several are in flight.
    ''' </summary>
    Public Overloads Sub publishTransferAcceptanceEventAsync(ByVal PublishTransferAcceptanceEventRequest As PublishTransferAcceptanceEventRequest)
        Me.publishTransferAcceptanceEventAsync(PublishTransferAcceptanceEventRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState may be any object, including Nothing. It comes back in
    ''' publishTransferAcceptanceEventCompletedEventArgs.UserState and lets CancelAsync target this
    ''' call.
    ''' </summary>
    Public Overloads Sub publishTransferAcceptanceEventAsync(ByVal PublishTransferAcceptanceEventRequest As PublishTransferAcceptanceEventRequest, ByVal userState As Object)
        If (Me.publishTransferAcceptanceEventOperationCompleted Is Nothing) Then
            Me.publishTransferAcceptanceEventOperationCompleted = AddressOf Me.OnpublishTransferAcceptanceEventOperationCompleted
        End If
        Me.InvokeAsync("publishTransferAcceptanceEvent", New Object() {PublishTransferAcceptanceEventRequest}, Me.publishTransferAcceptanceEventOperationCompleted, userState)
    End Sub
    
    Private Sub OnpublishTransferAcceptanceEventOperationCompleted(ByVal arg As Object)
        ' Errors from an async acceptance call reach the caller only through this event; with no
        ' subscriber they are lost rather than thrown.
        If (Not (Me.publishTransferAcceptanceEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent publishTransferAcceptanceEventCompleted(Me, New publishTransferAcceptanceEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for tendered-package events. Each entry in the request's Event list carries
    ''' its package detail and can also carry AdditionalHandlings.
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
        ' The event field is read when the call completes, not when it starts. A handler attached
        ' after the Async call but before the reply arrives still receives the result.
        If (Not (Me.publishTenderedPackageEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent publishTenderedPackageEventCompleted(Me, New publishTenderedPackageEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for inventory events. Unlike the other four requests,
    ''' PublishInventoryEventRequest has no ProcessingOptions member, so an inventory post carries
    ''' no processing option.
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
        ' No subscriber means the inventory reply is not read at all.
        If (Not (Me.publishInventoryEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent publishInventoryEventCompleted(Me, New publishInventoryEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call for transfer events. Here Event is a single TransferEvent object whose
    ''' Packages are written as repeated elements directly inside it, not as a wrapped list.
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
        ' Follows the same completion path as the other operations, ending in
        ' publishTransferEventCompleted.
        If (Not (Me.publishTransferEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent publishTransferEventCompleted(Me, New publishTransferEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the base method only to expose it on this type, and forwards userState unchanged.
    ''' The base finds the pending Async call started with that same object and aborts it, after
    ''' which that call's Completed event reports Cancelled as True.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether an address counts as a local endpoint: the host must be localhost, compared
    ''' without regard to case, and the port must be 1024 or higher. A localhost URL on port 8080
    ''' gives True. Localhost over http with no port uses the default port 80, which is below 1024,
    ''' so it gives False. Any other host gives False whatever its port.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' A Nothing reference, or a string that is the String.Empty instance itself (compared with
        ' Is, by reference), returns False without parsing.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' New Uri requires an absolute address. A relative or malformed string throws
        ' UriFormatException, which then escapes from the Url setter or the constructor.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

''' <summary>
''' Request body for publishDeliveryEvent. XmlSerializer writes its properties as child elements, in
''' declaration order, in the service namespace. A reference property left as Nothing is omitted
''' from the XML. Event holds one DeliveredPackageEvent, which in turn lists the delivered or
''' refused packages.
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
    
    ''' <summary>
    ''' Version is not filled in automatically. A new VersionId carries default values, but no
    ''' Version element is sent unless the caller assigns one here.
    ''' </summary>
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
    
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a ProcessingOptions wrapper element holding one Options child per array entry.
    ''' Nothing omits the wrapper, while an empty array writes an empty wrapper.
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
    ''' The brackets are needed because Event is a Visual Basic keyword; the XML element name is
    ''' still Event.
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
''' Groups a parent credential and a user credential. Each is an optional reference and is written
''' only when assigned.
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
''' A pair of strings written as element text into the request's authentication detail. This class
''' does not transform or check the values.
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
''' Reply for publishTransferEvent. It has the same five members as the other four reply classes,
''' but they are separate types with no shared base. Code that reads replies generically must
''' therefore handle each type on its own or copy the members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTransferEventReply
    
    ''' <summary>
    ''' Has no Specified partner. If a reply lacks this element, it reads as ERROR, the enum's first
    ''' member, because an unset enum field holds 0.
    ''' </summary>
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
    ''' XmlElement on an array writes each Notification as its own Notifications element directly in
    ''' the reply, with no wrapper element. The array keeps the order of the elements.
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
    ''' One PackageEventResult for each Results element in the reply, in document order.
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
''' One message from the service. Severity, Source, Code, Message and LocalizedMessage describe it,
''' and MessageParameters carries Id/Value pairs attached to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class Notification
    
    Private severityField As NotificationSeverityType
    
    ''' <summary>
    ''' XmlSerializer pairs a value-type member with a Boolean named after it plus Specified. When
    ''' writing, Severity is emitted only if this flag is True. When reading, the flag is set True
    ''' if the element was present. Without it, an unset Severity would be sent as ERROR, the enum's
    ''' 0 value.
    ''' </summary>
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
    ''' XmlIgnore keeps the flag itself out of the XML; it only controls whether Severity is
    ''' written.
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
    ''' Repeated MessageParameters elements with no wrapper, one per NotificationParameter.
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

''' <summary>
''' Id/Value string pair attached to a Notification; neither string is checked here.
''' </summary>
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

''' <summary>
''' Used in every request and reply class. CustomerTransactionId is a free string and Localization
''' is an optional nested object.
''' </summary>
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

''' <summary>
''' Language and locale codes held as plain strings; the class imposes no format on them.
''' </summary>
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
''' Version stamp sent with a request and read from a reply. Field initializers give every new
''' instance ServiceId spst, Major 3, Intermediate 0 and Minor 0, so a caller can assign New
''' VersionId() without setting any member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class VersionId
    
    Private serviceIdField As String = "spst"
    
    ''' <summary>
    ''' The Integer members have no Specified flag, so they are written whenever the object is. When
    ''' reading, XmlSerializer constructs the object first, so a reply that lacks Major keeps 3
    ''' instead of 0.
    ''' </summary>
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
''' Per-package outcome in a reply: tracking number, operating company, barcode handling notes,
''' operational events, and optional weight and dimensions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PackageEventResult
    
    Private trackingNumberField As String
    
    Private operatingCompanyField As OperatingCompanyType
    
    ''' <summary>
    ''' Read as True only if the reply contained OperatingCompany. Check it before relying on
    ''' OperatingCompany, whose unset value is the enum's first member.
    ''' </summary>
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
    ''' Repeated BarcodeHandlings elements with no wrapper, each holding the text name of a
    ''' BarcodeHandlingType member.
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
    
    ''' <summary>
    ''' Repeated OperationalEvents elements, each the text name of an OperationalEventType member
    ''' such as HELD_AT_LOCATION.
    ''' </summary>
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
''' A decimal value plus units, each optional on its own through its Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class Weight
    
    Private unitsField As WeightUnits
    
    Private unitsFieldSpecified As Boolean
    
    Private valueField As Decimal
    
    ''' <summary>
    ''' With ValueSpecified False, Value is not written even when it is nonzero. A Weight of 2.5
    ''' with only UnitsSpecified True sends just the units, so both flags must be set to send a
    ''' complete weight.
    ''' </summary>
    Private valueFieldSpecified As Boolean
    
    Public Property Units() As WeightUnits
        Get
            Return Me.unitsField
        End Get
        Set
            Me.unitsField = value
        End Set
    End Property
    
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

''' <summary>
''' Length, width and height are held as strings declared nonNegativeInteger in the XML, and their
''' units are optional.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class Dimensions
    
    Private lengthField As String
    
    Private widthField As String
    
    Private heightField As String
    
    Private unitsField As LinearUnits
    
    Private unitsFieldSpecified As Boolean
    
    ''' <summary>
    ''' The String property accepts any text, but the element type expects an unsigned whole number.
    ''' "12" fits that type; "-3" and "12.5" do not. The property itself performs no check.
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
''' Wraps one PackageEventDetail for a transfer event. InventoryEventPackageDetail and
''' TransferAcceptanceEventPackageDetail have the same single member but are separate types, so a
''' detail must be rewrapped to move between request kinds.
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

''' <summary>
''' Package description shared by all five event kinds: the barcodes, how they were entered, and an
''' operating company with a tracking number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PackageEventDetail
    
    ''' <summary>
    ''' Repeated Barcodes elements with no wrapper, so several barcodes can describe one package.
    ''' </summary>
    Private barcodesField() As Barcode
    
    Private barcodeEntryTypeField As BarcodeEntryType
    
    ''' <summary>
    ''' BarcodeEntryType is written only when this is True. Left False, the element is absent rather
    ''' than sent as MANUAL, the 0 value.
    ''' </summary>
    Private barcodeEntryTypeFieldSpecified As Boolean
    
    Private barcodeDataField As PackageEventBarcodeData
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Barcodes")>  _
    Public Property Barcodes() As Barcode()
        Get
            Return Me.barcodesField
        End Get
        Set
            Me.barcodesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BarcodeEntryType() As BarcodeEntryType
        Get
            Return Me.barcodeEntryTypeField
        End Get
        Set
            Me.barcodeEntryTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BarcodeEntryTypeSpecified() As Boolean
        Get
            Return Me.barcodeEntryTypeFieldSpecified
        End Get
        Set
            Me.barcodeEntryTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BarcodeData() As PackageEventBarcodeData
        Get
            Return Me.barcodeDataField
        End Get
        Set
            Me.barcodeDataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class Barcode
    
    ''' <summary>
    ''' One barcode. Symbology and format are optional enums, and the content sits in BinaryBarcode
    ''' or StringBarcode. Nothing here ties Format to which of the two is filled; if both are set,
    ''' both are written.
    ''' </summary>
    Private symbologyField As BarcodeSymbologyType
    
    Private symbologyFieldSpecified As Boolean
    
    Private formatField As BarcodeFormatType
    
    Private formatFieldSpecified As Boolean
    
    Private binaryBarcodeField As BinaryBarcode
    
    Private stringBarcodeField As StringBarcode
    
    '''<remarks/>
    Public Property Symbology() As BarcodeSymbologyType
        Get
            Return Me.symbologyField
        End Get
        Set
            Me.symbologyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SymbologySpecified() As Boolean
        Get
            Return Me.symbologyFieldSpecified
        End Get
        Set
            Me.symbologyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Format() As BarcodeFormatType
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FormatSpecified() As Boolean
        Get
            Return Me.formatFieldSpecified
        End Get
        Set
            Me.formatFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BinaryBarcode() As BinaryBarcode
        Get
            Return Me.binaryBarcodeField
        End Get
        Set
            Me.binaryBarcodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StringBarcode() As StringBarcode
        Get
            Return Me.stringBarcodeField
        End Get
        Set
            Me.stringBarcodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class BinaryBarcode
    
    ''' <summary>
    ''' BinaryBarcodeType names a single value, COMMON_2D, so the only real choice is whether
    ''' TypeSpecified sends it.
    ''' </summary>
    Private typeField As BinaryBarcodeType
    
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Raw bytes written as base64 text; Nothing omits the element.
    ''' </summary>
    Private valueField() As Byte
    
    '''<remarks/>
    Public Property Type() As BinaryBarcodeType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property Value() As Byte()
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class StringBarcode
    
    ''' <summary>
    ''' Barcode content held as text, with an optional StringBarcodeType tag controlled by
    ''' TypeSpecified.
    ''' </summary>
    Private typeField As StringBarcodeType
    
    Private typeFieldSpecified As Boolean
    
    Private valueField As String
    
    '''<remarks/>
    Public Property Type() As StringBarcodeType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PackageEventBarcodeData
    
    ''' <summary>
    ''' Operating company and tracking number attached to a package event's barcode data. The
    ''' company is sent only when OperatingCompanySpecified is True.
    ''' </summary>
    Private operatingCompanyField As OperatingCompanyType
    
    Private operatingCompanyFieldSpecified As Boolean
    
    Private trackingNumberField As String
    
    '''<remarks/>
    Public Property OperatingCompany() As OperatingCompanyType
        Get
            Return Me.operatingCompanyField
        End Get
        Set
            Me.operatingCompanyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OperatingCompanySpecified() As Boolean
        Get
            Return Me.operatingCompanyFieldSpecified
        End Get
        Set
            Me.operatingCompanyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TrackingNumber() As String
        Get
            Return Me.trackingNumberField
        End Get
        Set
            Me.trackingNumberField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class TransferEvent
    
    ''' <summary>
    ''' Transfer payload: an optional accepting operating company and a list of package details.
    ''' </summary>
    Private acceptingOperatingCompanyField As OperatingCompanyType
    
    Private acceptingOperatingCompanyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written as repeated Packages elements directly inside Event. The inventory, tendered and
    ''' acceptance requests instead wrap their package lists in an Event element with Packages
    ''' items.
    ''' </summary>
    Private packagesField() As TransferEventPackageDetail
    
    '''<remarks/>
    Public Property AcceptingOperatingCompany() As OperatingCompanyType
        Get
            Return Me.acceptingOperatingCompanyField
        End Get
        Set
            Me.acceptingOperatingCompanyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AcceptingOperatingCompanySpecified() As Boolean
        Get
            Return Me.acceptingOperatingCompanyFieldSpecified
        End Get
        Set
            Me.acceptingOperatingCompanyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Packages")>  _
    Public Property Packages() As TransferEventPackageDetail()
        Get
            Return Me.packagesField
        End Get
        Set
            Me.packagesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTransferEventRequest
    
    ''' <summary>
    ''' Request body for publishTransferEvent. It has the same envelope parts as the other requests,
    ''' with Event holding a single TransferEvent.
    ''' </summary>
    Private webAuthenticationDetailField As WebAuthenticationDetail
    
    Private clientDetailField As ClientDetail
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    ''' <summary>
    ''' Serialized as a ProcessingOptions wrapper with one Options item per entry; the transfer
    ''' option enum names only VALIDATE_ONLY.
    ''' </summary>
    Private processingOptionsField() As PublishTransferEventProcessingOptionType
    
    Private eventCaptureDetailField As EventCaptureDetail
    
    Private eventField As TransferEvent
    
    '''<remarks/>
    Public Property WebAuthenticationDetail() As WebAuthenticationDetail
        Get
            Return Me.webAuthenticationDetailField
        End Get
        Set
            Me.webAuthenticationDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClientDetail() As ClientDetail
        Get
            Return Me.clientDetailField
        End Get
        Set
            Me.clientDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
    Public Property ProcessingOptions() As PublishTransferEventProcessingOptionType()
        Get
            Return Me.processingOptionsField
        End Get
        Set
            Me.processingOptionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventCaptureDetail() As EventCaptureDetail
        Get
            Return Me.eventCaptureDetailField
        End Get
        Set
            Me.eventCaptureDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Event]() As TransferEvent
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class ClientDetail
    
    ''' <summary>
    ''' Account, meter, integrator and region details of the caller. Every String member is an
    ''' optional reference, and Region is sent only when RegionSpecified is True.
    ''' </summary>
    Private accountNumberField As String
    
    Private meterNumberField As String
    
    Private meterInstanceField As String
    
    Private integratorIdField As String
    
    Private regionField As ExpressRegionCode
    
    ''' <summary>
    ''' Leaving this False omits Region. Otherwise an unset Region would go out as APAC, the enum's
    ''' first member.
    ''' </summary>
    Private regionFieldSpecified As Boolean
    
    Private localizationField As Localization
    
    '''<remarks/>
    Public Property AccountNumber() As String
        Get
            Return Me.accountNumberField
        End Get
        Set
            Me.accountNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeterNumber() As String
        Get
            Return Me.meterNumberField
        End Get
        Set
            Me.meterNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeterInstance() As String
        Get
            Return Me.meterInstanceField
        End Get
        Set
            Me.meterInstanceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IntegratorId() As String
        Get
            Return Me.integratorIdField
        End Get
        Set
            Me.integratorIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Region() As ExpressRegionCode
        Get
            Return Me.regionField
        End Get
        Set
            Me.regionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RegionSpecified() As Boolean
        Get
            Return Me.regionFieldSpecified
        End Get
        Set
            Me.regionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Localization() As Localization
        Get
            Return Me.localizationField
        End Get
        Set
            Me.localizationField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class EventCaptureDetail
    
    ''' <summary>
    ''' Where, by whom, on which device and when the event was captured.
    ''' </summary>
    Private locationIdField As String
    
    Private locationTypeField As FedExLocationType
    
    ''' <summary>
    ''' Controls whether LocationType is written. Without it, an unset location type would go out as
    ''' the enum's first member.
    ''' </summary>
    Private locationTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional nested agent; Nothing omits the Agent element.
    ''' </summary>
    Private agentField As EventCapturingAgent
    
    Private deviceIdField As String
    
    ''' <summary>
    ''' Written as xs:dateTime. XmlSerializer adds the local offset for a Local value, Z for a Utc
    ''' value and no zone for an Unspecified one, so the DateTimeKind of the assigned Date changes
    ''' what the service receives.
    ''' </summary>
    Private timestampField As Date
    
    ''' <summary>
    ''' Must be set True together with Timestamp; otherwise no timestamp is sent at all.
    ''' </summary>
    Private timestampFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property LocationId() As String
        Get
            Return Me.locationIdField
        End Get
        Set
            Me.locationIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocationType() As FedExLocationType
        Get
            Return Me.locationTypeField
        End Get
        Set
            Me.locationTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocationTypeSpecified() As Boolean
        Get
            Return Me.locationTypeFieldSpecified
        End Get
        Set
            Me.locationTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Agent() As EventCapturingAgent
        Get
            Return Me.agentField
        End Get
        Set
            Me.agentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeviceId() As String
        Get
            Return Me.deviceIdField
        End Get
        Set
            Me.deviceIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Timestamp() As Date
        Get
            Return Me.timestampField
        End Get
        Set
            Me.timestampField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimestampSpecified() As Boolean
        Get
            Return Me.timestampFieldSpecified
        End Get
        Set
            Me.timestampFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class EventCapturingAgent
    
    ''' <summary>
    ''' Agent type and id. The type is optional through TypeSpecified; while that is unset, the
    ''' element is omitted rather than sent as AGENT.
    ''' </summary>
    Private typeField As EventCapturingAgentType
    
    Private typeFieldSpecified As Boolean
    
    Private idField As String
    
    '''<remarks/>
    Public Property Type() As EventCapturingAgentType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishInventoryEventReply
    
    ''' <summary>
    ''' Reply for publishInventoryEvent with the common reply shape. HighestSeverity, Notifications
    ''' and Results are read independently; nothing here derives one from another.
    ''' </summary>
    Private highestSeverityField As NotificationSeverityType
    
    Private notificationsField() As Notification
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private resultsField() As PackageEventResult
    
    '''<remarks/>
    Public Property HighestSeverity() As NotificationSeverityType
        Get
            Return Me.highestSeverityField
        End Get
        Set
            Me.highestSeverityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
    Public Property Notifications() As Notification()
        Get
            Return Me.notificationsField
        End Get
        Set
            Me.notificationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class InventoryEventPackageDetail
    
    ''' <summary>
    ''' Single-member wrapper around PackageEventDetail for inventory posts.
    ''' </summary>
    Private packageEventDetailField As PackageEventDetail
    
    '''<remarks/>
    Public Property PackageEventDetail() As PackageEventDetail
        Get
            Return Me.packageEventDetailField
        End Get
        Set
            Me.packageEventDetailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishInventoryEventRequest
    
    ''' <summary>
    ''' Request body for publishInventoryEvent. It has no ProcessingOptions, and its Event is an
    ''' array of package details rather than a single object.
    ''' </summary>
    Private webAuthenticationDetailField As WebAuthenticationDetail
    
    Private clientDetailField As ClientDetail
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private eventCaptureDetailField As EventCaptureDetail
    
    ''' <summary>
    ''' Serialized as one Event element with a Packages child per entry. An empty array sends an
    ''' empty Event element; Nothing sends none.
    ''' </summary>
    Private eventField() As InventoryEventPackageDetail
    
    '''<remarks/>
    Public Property WebAuthenticationDetail() As WebAuthenticationDetail
        Get
            Return Me.webAuthenticationDetailField
        End Get
        Set
            Me.webAuthenticationDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClientDetail() As ClientDetail
        Get
            Return Me.clientDetailField
        End Get
        Set
            Me.clientDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventCaptureDetail() As EventCaptureDetail
        Get
            Return Me.eventCaptureDetailField
        End Get
        Set
            Me.eventCaptureDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Packages", IsNullable:=false)>  _
    Public Property [Event]() As InventoryEventPackageDetail()
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTenderedPackageEventReply
    
    ''' <summary>
    ''' Reply for publishTenderedPackageEvent, with the same members as the other reply classes.
    ''' </summary>
    Private highestSeverityField As NotificationSeverityType
    
    Private notificationsField() As Notification
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private resultsField() As PackageEventResult
    
    '''<remarks/>
    Public Property HighestSeverity() As NotificationSeverityType
        Get
            Return Me.highestSeverityField
        End Get
        Set
            Me.highestSeverityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
    Public Property Notifications() As Notification()
        Get
            Return Me.notificationsField
        End Get
        Set
            Me.notificationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class TenderedPackageEventPackageDetail
    
    ''' <summary>
    ''' Tendered-package detail: the shared PackageEventDetail plus extra handling codes.
    ''' </summary>
    Private packageEventDetailField As PackageEventDetail
    
    ''' <summary>
    ''' Repeated AdditionalHandlings elements, each a BarcodeHandlingType name such as DAMAGED.
    ''' </summary>
    Private additionalHandlingsField() As BarcodeHandlingType
    
    '''<remarks/>
    Public Property PackageEventDetail() As PackageEventDetail
        Get
            Return Me.packageEventDetailField
        End Get
        Set
            Me.packageEventDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AdditionalHandlings")>  _
    Public Property AdditionalHandlings() As BarcodeHandlingType()
        Get
            Return Me.additionalHandlingsField
        End Get
        Set
            Me.additionalHandlingsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTenderedPackageEventRequest
    
    ''' <summary>
    ''' Request body for publishTenderedPackageEvent, combining the common envelope parts with
    ''' processing options and a package list.
    ''' </summary>
    Private webAuthenticationDetailField As WebAuthenticationDetail
    
    Private clientDetailField As ClientDetail
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private processingOptionsField() As PublishTenderedPackageEventProcessingOptionType
    
    Private eventCaptureDetailField As EventCaptureDetail
    
    ''' <summary>
    ''' Each array entry becomes a Packages element inside the Event wrapper.
    ''' </summary>
    Private eventField() As TenderedPackageEventPackageDetail
    
    '''<remarks/>
    Public Property WebAuthenticationDetail() As WebAuthenticationDetail
        Get
            Return Me.webAuthenticationDetailField
        End Get
        Set
            Me.webAuthenticationDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClientDetail() As ClientDetail
        Get
            Return Me.clientDetailField
        End Get
        Set
            Me.clientDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
    Public Property ProcessingOptions() As PublishTenderedPackageEventProcessingOptionType()
        Get
            Return Me.processingOptionsField
        End Get
        Set
            Me.processingOptionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventCaptureDetail() As EventCaptureDetail
        Get
            Return Me.eventCaptureDetailField
        End Get
        Set
            Me.eventCaptureDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Packages", IsNullable:=false)>  _
    Public Property [Event]() As TenderedPackageEventPackageDetail()
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTransferAcceptanceEventReply
    
    ''' <summary>
    ''' Reply for publishTransferAcceptanceEvent; its Results hold one entry per package the service
    ''' reports on.
    ''' </summary>
    Private highestSeverityField As NotificationSeverityType
    
    Private notificationsField() As Notification
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private resultsField() As PackageEventResult
    
    '''<remarks/>
    Public Property HighestSeverity() As NotificationSeverityType
        Get
            Return Me.highestSeverityField
        End Get
        Set
            Me.highestSeverityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
    Public Property Notifications() As Notification()
        Get
            Return Me.notificationsField
        End Get
        Set
            Me.notificationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class TransferAcceptanceEventPackageDetail
    
    ''' <summary>
    ''' Single-member wrapper around PackageEventDetail for transfer-acceptance posts.
    ''' </summary>
    Private packageEventDetailField As PackageEventDetail
    
    '''<remarks/>
    Public Property PackageEventDetail() As PackageEventDetail
        Get
            Return Me.packageEventDetailField
        End Get
        Set
            Me.packageEventDetailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTransferAcceptanceEventRequest
    
    ''' <summary>
    ''' Request body for publishTransferAcceptanceEvent, with optional processing options and a
    ''' wrapped package list.
    ''' </summary>
    Private webAuthenticationDetailField As WebAuthenticationDetail
    
    Private clientDetailField As ClientDetail
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private processingOptionsField() As PublishTransferAcceptanceEventProcessingOptionType
    
    Private eventCaptureDetailField As EventCaptureDetail
    
    ''' <summary>
    ''' Each array entry becomes a Packages element inside the Event wrapper element.
    ''' </summary>
    Private eventField() As TransferAcceptanceEventPackageDetail
    
    '''<remarks/>
    Public Property WebAuthenticationDetail() As WebAuthenticationDetail
        Get
            Return Me.webAuthenticationDetailField
        End Get
        Set
            Me.webAuthenticationDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClientDetail() As ClientDetail
        Get
            Return Me.clientDetailField
        End Get
        Set
            Me.clientDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
    Public Property ProcessingOptions() As PublishTransferAcceptanceEventProcessingOptionType()
        Get
            Return Me.processingOptionsField
        End Get
        Set
            Me.processingOptionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventCaptureDetail() As EventCaptureDetail
        Get
            Return Me.eventCaptureDetailField
        End Get
        Set
            Me.eventCaptureDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Packages", IsNullable:=false)>  _
    Public Property [Event]() As TransferAcceptanceEventPackageDetail()
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishDeliveryEventReply
    
    ''' <summary>
    ''' The type returned by publishDeliveryEvent and by
    ''' publishDeliveryEventCompletedEventArgs.Result.
    ''' </summary>
    Private highestSeverityField As NotificationSeverityType
    
    Private notificationsField() As Notification
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private resultsField() As PackageEventResult
    
    '''<remarks/>
    Public Property HighestSeverity() As NotificationSeverityType
        Get
            Return Me.highestSeverityField
        End Get
        Set
            Me.highestSeverityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
    Public Property Notifications() As Notification()
        Get
            Return Me.notificationsField
        End Get
        Set
            Me.notificationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class RefusedPackageDeliveryDetail
    
    ''' <summary>
    ''' Why a delivery was refused: an optional reason code and a free-text description.
    ''' </summary>
    Private reasonField As RefusedPackageDeliveryReasonType
    
    ''' <summary>
    ''' Reason is written only when this is True; otherwise an unset Reason would be sent as
    ''' DAMAGED, the first member.
    ''' </summary>
    Private reasonFieldSpecified As Boolean
    
    Private descriptionField As String
    
    '''<remarks/>
    Public Property Reason() As RefusedPackageDeliveryReasonType
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReasonSpecified() As Boolean
        Get
            Return Me.reasonFieldSpecified
        End Get
        Set
            Me.reasonFieldSpecified = value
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class DeliveredPackageEventDetail
    
    ''' <summary>
    ''' One delivered or refused package within a delivery event.
    ''' </summary>
    Private packageEventDetailField As PackageEventDetail
    
    Private statusField As PackageDeliveryEventStatusType
    
    ''' <summary>
    ''' When False, Status is omitted rather than defaulting to DELIVERED, the enum's 0 value.
    ''' </summary>
    Private statusFieldSpecified As Boolean
    
    ''' <summary>
    ''' This class does not link RefusalDetail to Status; a refusal detail can be set alongside any
    ''' status.
    ''' </summary>
    Private refusalDetailField As RefusedPackageDeliveryDetail
    
    ''' <summary>
    ''' Repeated Attributes elements with no wrapper, for example ID_VERIFIED.
    ''' </summary>
    Private attributesField() As DeliveredPackageEventAttributeType
    
    '''<remarks/>
    Public Property PackageEventDetail() As PackageEventDetail
        Get
            Return Me.packageEventDetailField
        End Get
        Set
            Me.packageEventDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Status() As PackageDeliveryEventStatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StatusSpecified() As Boolean
        Get
            Return Me.statusFieldSpecified
        End Get
        Set
            Me.statusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RefusalDetail() As RefusedPackageDeliveryDetail
        Get
            Return Me.refusalDetailField
        End Get
        Set
            Me.refusalDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Attributes")>  _
    Public Property Attributes() As DeliveredPackageEventAttributeType()
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class DeliveredPackageSignatureDetail
    
    ''' <summary>
    ''' Signature image bytes together with their image type.
    ''' </summary>
    Private typeField As SignatureImageType
    
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Base64-encoded on the wire. The bytes are sent exactly as given, and Type is the only
    ''' indication of their format.
    ''' </summary>
    Private imageField() As Byte
    
    '''<remarks/>
    Public Property Type() As SignatureImageType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property Image() As Byte()
        Get
            Return Me.imageField
        End Get
        Set
            Me.imageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
<System.SerializableAttribute()>  _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Enum BarcodeSymbologyType
    
    ''' <summary>
    ''' Members serialize by name, so CODE128_WIDEBAR is written as that exact text. CODABAR comes
    ''' first and is the value of an unset field.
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
    ''' Only member of the enum.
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
    ''' CM is 0, the value held by an unset Units field.
    ''' </summary>
    CM
    
    ''' <summary>
    ''' The brackets escape the keyword In; the XML text is IN.
    ''' </summary>
    [IN]
End Enum

''' <summary>
''' KG comes first and is 0. A Weight with UnitsSpecified True and Units never assigned therefore
''' sends KG.
''' </summary>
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
    
    ''' <summary>
    ''' First member, so it is the value that an unset LocationType holds.
    ''' </summary>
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
    
    ''' <summary>
    ''' Repeated Packages elements directly inside the delivery Event, one per delivered or refused
    ''' package.
    ''' </summary>
    Private packagesField() As DeliveredPackageEventDetail
    
    ''' <summary>
    ''' One signature covers the whole event rather than each package.
    ''' </summary>
    Private signatureDetailField As DeliveredPackageSignatureDetail
    
    ''' <summary>
    ''' Free-text name of the signer; it is not checked here.
    ''' </summary>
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
    
    ''' <summary>
    ''' The untyped results array from InvokeAsync. When the call succeeded, index 0 holds the
    ''' reply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only this assembly creates these args. The base class stores the error, the
    ''' cancellation flag and the user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishDeliveryEventReply
        Get
            ' Throws a TargetInvocationException wrapping Error if the call failed, or an
            ' InvalidOperationException if it was cancelled. Result is therefore readable only
            ' after a successful call.
            Me.RaiseExceptionIfNecessary
            ' Casts from the stored array, so repeated reads return the same reply object.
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
    
    ''' <summary>
    ''' Holds the untyped results of a transfer-acceptance call until Result is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishTransferAcceptanceEventReply
        Get
            ' Reading Result in a handler without first checking e.Error and e.Cancelled turns a
            ' failed call into an exception thrown from the handler.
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
    
    ''' <summary>
    ''' Holds the untyped results of a tendered-package call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishTenderedPackageEventReply
        Get
            ' Same guard as the other result properties: a failed or cancelled call throws here
            ' instead of returning a reply.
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
    
    ''' <summary>
    ''' Holds the untyped results of an inventory call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishInventoryEventReply
        Get
            ' The exception check runs before the cast, so a failed inventory call never reaches
            ' index 0 of the array.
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
    
    ''' <summary>
    ''' Holds the untyped results of a transfer call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PublishTransferEventReply
        Get
            ' Rethrows the stored error or reports cancellation before any reply is returned.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PublishTransferEventReply)
        End Get
    End Property
End Class
