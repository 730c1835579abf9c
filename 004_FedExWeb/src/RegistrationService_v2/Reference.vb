' Client proxy and XML data contracts for a SOAP registration service with three operations:
' registering a web user, capturing a version, and subscribing. RegistrationService sends each
' request object as a document-literal, bare SOAP body through SoapHttpClientProtocol.Invoke and
' casts the first returned element to the matching reply class. Each Async variant instead hands
' the call to InvokeAsync and later raises a per-operation Completed event, whose args expose the
' reply through Result. The request and reply classes are plain property bags that XmlSerializer
' maps to elements, and every request type carries WebAuthenticationDetail, ClientDetail,
' TransactionDetail and VersionId. Optional value-type elements are controlled by companion
' Specified flags, and the proxy tracks whether UseDefaultCredentials was chosen by the caller or
' switched on automatically for a localhost endpoint.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System
Imports System.Diagnostics

Namespace RegistrationService_v2

    ''' <summary>
    ''' SOAP client for the registration binding. One instance holds one endpoint URL and one
    ''' credential setting, and can run each operation either as a blocking call or through the
    ''' event-based async pattern. The three SendOrPostCallback fields below start as Nothing, are
    ''' created on the first async call of their operation, and are then reused for every later call
    ''' on this instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RegistrationServiceSoapBinding", [Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class RegistrationService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Completion callback for registerWebUserAsync. It stays Nothing until the first async
        ''' call, then holds a delegate to OnregisterWebUserOperationCompleted for the rest of the
        ''' proxy's life.
        ''' </summary>
        Private registerWebUserOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Completion callback for versionCaptureAsync, created on first use and reused afterwards,
        ''' as with the registerWebUser callback.
        ''' </summary>
        Private versionCaptureOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Completion callback for subscriptionAsync, created on first use and reused afterwards.
        ''' </summary>
        Private subscriptionOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' False only while default credentials were turned on by the constructor because the
        ''' endpoint was localhost. It becomes True when the constructor sees a non-local endpoint
        ''' or when a caller assigns UseDefaultCredentials through this class. The Url setter reads
        ''' it to decide whether moving away from localhost should turn default credentials back
        ''' off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' Takes the endpoint from application settings and decides the initial credential mode
        ''' from it. A malformed settings value makes the localhost check throw here, so
        ''' construction fails rather than producing a proxy with an unusable URL.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowing setter defined below, not the base
            ' property directly, so the same localhost rule applies from the start.
            Me.Url = Global.FedExWeb.My.MySettings.Default.FedExWeb_WebReference_RegistrationService
            ' A localhost endpoint on port 1024 or higher gets the default credentials of the
            ' current security context. For example, host localhost with port 8080 takes this
            ' branch, while a remote host, or localhost on the default http port 80, takes the
            ' Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must come after the line above, because the UseDefaultCredentials setter
                ' marks the choice as explicit. Resetting the flag records that the choice was
                ' automatic, so a later switch to a remote Url can undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the current credential setting counts as deliberate, so
                ' later Url changes leave UseDefaultCredentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Hides the base Url so that changing the endpoint can also revert default credentials
        ''' that were enabled only because the old endpoint was localhost.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current endpoint is localhost, the
                ' credential choice was automatic, and the new endpoint is not localhost. For
                ' example, if the proxy was built with host localhost and port 8080 and then
                ' pointed at a remote host, default credentials go back to False. Had the caller
                ' set UseDefaultCredentials itself in between, the flag would be True and the
                ' setting would be kept.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, bypassing the shadowing setter, so the
                    ' explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check must see the old
                ' value still held in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Hides the base property only so that any assignment by a caller is recorded as explicit,
        ''' which stops the Url setter from overriding it later.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Stores the value first; the flag is set afterwards for every assignment,
                ' including one that repeats the current value.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        ''' <summary>
        ''' Raised when a registerWebUserAsync call finishes, whether it succeeded, failed or was
        ''' cancelled. Handlers read the reply through e.Result, which throws in the failure cases.
        ''' </summary>
        Public Event registerWebUserCompleted As registerWebUserCompletedEventHandler

        ''' <summary>
        ''' Completion event for versionCaptureAsync, with the same success, error and cancellation
        ''' rules as registerWebUserCompleted.
        ''' </summary>
        Public Event versionCaptureCompleted As versionCaptureCompletedEventHandler

        ''' <summary>
        ''' Completion event for subscriptionAsync, with the same success, error and cancellation
        ''' rules as the other Completed events.
        ''' </summary>
        Public Event subscriptionCompleted As subscriptionCompletedEventHandler

        ''' <summary>
        ''' Blocking call. Document-literal style with Bare parameters means the request object
        ''' itself becomes the SOAP body element, and the reply element is read back into
        ''' RegisterWebUserReply. A SOAP fault or transport error surfaces as an exception from
        ''' Invoke rather than as a reply, so notifications in the reply only cover errors the
        ''' service reports normally.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/registration/v7/registerWebUser", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function registerWebUser(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/registration/v7")> ByVal RegisterWebUserRequest As RegisterWebUserRequest) As <System.Xml.Serialization.XmlElementAttribute("RegisterWebUserReply", [Namespace]:="http://fedex.com/ws/registration/v7")> RegisterWebUserReply
            ' The name passed to Invoke must match this method's name, because the base class uses
            ' it to find the SOAP attributes declared on this method.
            Dim results() As Object = Me.Invoke("registerWebUser", New Object() {RegisterWebUserRequest})
            ' With the Bare style the response has a single part, so index 0 holds the whole reply
            ' object.
            Return CType(results(0),RegisterWebUserReply)
        End Function

        ''' <summary>
        ''' Convenience overload that passes Nothing as user state, so handlers see Nothing in
        ''' e.UserState and cannot use it to match this call.
        ''' </summary>
        Public Overloads Sub registerWebUserAsync(ByVal RegisterWebUserRequest As RegisterWebUserRequest)
            Me.registerWebUserAsync(RegisterWebUserRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the call without blocking. The userState object comes back unchanged in the
        ''' Completed event args and is the key that CancelAsync uses to find this call.
        ''' </summary>
        Public Overloads Sub registerWebUserAsync(ByVal RegisterWebUserRequest As RegisterWebUserRequest, ByVal userState As Object)
            ' Lazy creation keeps a single delegate per proxy instead of allocating a new one on
            ' every call.
            If (Me.registerWebUserOperationCompleted Is Nothing) Then
                Me.registerWebUserOperationCompleted = AddressOf Me.OnregisterWebUserOperationCompleted
            End If
            ' The result, including any error, arrives only through the cached callback; this Sub
            ' itself returns nothing about the outcome.
            Me.InvokeAsync("registerWebUser", New Object() {RegisterWebUserRequest}, Me.registerWebUserOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Turns the untyped completion data from InvokeAsync into the typed args for this
        ''' operation. Because arg is cast directly, it must be the InvokeCompletedEventArgs that
        ''' InvokeAsync supplies.
        ''' </summary>
        Private Sub OnregisterWebUserOperationCompleted(ByVal arg As Object)
            ' registerWebUserCompletedEvent is the hidden backing field Visual Basic creates for
            ' the event. It is Nothing when no handler is attached, and in that case the result is
            ' discarded without building any args.
            If (Not (Me.registerWebUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so reading
                ' Result on the new args rethrows a failure instead of returning a missing reply.
                RaiseEvent registerWebUserCompleted(Me, New registerWebUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking versionCapture call. The request element is the whole SOAP body and the
        ''' response element becomes VersionCaptureReply; faults come back as exceptions from
        ''' Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/registration/v7/versionCapture", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function versionCapture(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/registration/v7")> ByVal VersionCaptureRequest As VersionCaptureRequest) As <System.Xml.Serialization.XmlElementAttribute("VersionCaptureReply", [Namespace]:="http://fedex.com/ws/registration/v7")> VersionCaptureReply
            ' The operation name must match this method's name so the base class can find its SOAP
            ' attributes.
            Dim results() As Object = Me.Invoke("versionCapture", New Object() {VersionCaptureRequest})
            ' Index 0 holds the single reply part of the bare response.
            Return CType(results(0),VersionCaptureReply)
        End Function

        ''' <summary>
        ''' Passes Nothing as user state; use the two-argument overload when the call must be
        ''' identified later.
        ''' </summary>
        Public Overloads Sub versionCaptureAsync(ByVal VersionCaptureRequest As VersionCaptureRequest)
            Me.versionCaptureAsync(VersionCaptureRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking versionCapture. The outcome is reported only through the
        ''' versionCaptureCompleted event, together with the given userState.
        ''' </summary>
        Public Overloads Sub versionCaptureAsync(ByVal VersionCaptureRequest As VersionCaptureRequest, ByVal userState As Object)
            ' The callback delegate is built once per proxy and reused for every later
            ' versionCapture call.
            If (Me.versionCaptureOperationCompleted Is Nothing) Then
                Me.versionCaptureOperationCompleted = AddressOf Me.OnversionCaptureOperationCompleted
            End If
            ' The userState given here is also what CancelAsync matches against to abort this
            ' call.
            Me.InvokeAsync("versionCapture", New Object() {VersionCaptureRequest}, Me.versionCaptureOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Wraps the base completion data in versionCaptureCompletedEventArgs. The cast requires
        ''' arg to be the InvokeCompletedEventArgs produced by InvokeAsync.
        ''' </summary>
        Private Sub OnversionCaptureOperationCompleted(ByVal arg As Object)
            ' The versionCaptureCompletedEvent backing field is Nothing when no handler is
            ' attached, so an unobserved result is dropped.
            If (Not (Me.versionCaptureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwarding Error and Cancelled lets Result throw for a failed or cancelled call.
                RaiseEvent versionCaptureCompleted(Me, New versionCaptureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Blocking subscription call. The SubscriptionRequest is sent as the SOAP body element and
        ''' the SubscriptionReply is read from the response; faults raise exceptions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/registration/v7/subscription", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function subscription(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/registration/v7")> ByVal SubscriptionRequest As SubscriptionRequest) As <System.Xml.Serialization.XmlElementAttribute("SubscriptionReply", [Namespace]:="http://fedex.com/ws/registration/v7")> SubscriptionReply
            ' As with the other operations, this string must equal the method name for Invoke to
            ' find the SOAP metadata.
            Dim results() As Object = Me.Invoke("subscription", New Object() {SubscriptionRequest})
            ' Index 0 is the single reply element of the bare response.
            Return CType(results(0),SubscriptionReply)
        End Function

        ''' <summary>
        ''' Passes Nothing as user state to the two-argument overload.
        ''' </summary>
        Public Overloads Sub subscriptionAsync(ByVal SubscriptionRequest As SubscriptionRequest)
            Me.subscriptionAsync(SubscriptionRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking subscription. The result comes only through subscriptionCompleted, together
        ''' with userState.
        ''' </summary>
        Public Overloads Sub subscriptionAsync(ByVal SubscriptionRequest As SubscriptionRequest, ByVal userState As Object)
            ' Creates the subscription callback once and reuses it for every later subscription
            ' call.
            If (Me.subscriptionOperationCompleted Is Nothing) Then
                Me.subscriptionOperationCompleted = AddressOf Me.OnsubscriptionOperationCompleted
            End If
            ' Starts the request; userState ties this call to its Completed event and to
            ' CancelAsync.
            Me.InvokeAsync("subscription", New Object() {SubscriptionRequest}, Me.subscriptionOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Adapts the InvokeAsync completion data to subscriptionCompletedEventArgs; arg must be an
        ''' InvokeCompletedEventArgs for the cast to succeed.
        ''' </summary>
        Private Sub OnsubscriptionOperationCompleted(ByVal arg As Object)
            ' Skips the work when the subscriptionCompletedEvent backing field shows no handler
            ' attached.
            If (Not (Me.subscriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passing the error and cancel state through makes Result throw instead of
                ' returning a reply from a failed call.
                RaiseEvent subscriptionCompleted(Me, New subscriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Only forwards to the base class. Pending async calls are matched by the userState object
        ''' given when they were started, and a cancelled call reports Cancelled in its Completed
        ''' event args.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Returns True only when the host is the name localhost, in any letter case, and the port
        ''' is 1024 or higher. The constructor and the Url setter use it to decide when default
        ''' credentials are switched on or off automatically.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before the Uri constructor can reject it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException, which
            ' propagates to the constructor or Url setter that called this method.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    ''' <summary>
    ''' Request body for registerWebUser. Reference properties left as Nothing are not written to
    ''' the XML, so callers fill in only the parts the service needs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class RegisterWebUserRequest

        ''' <summary>
        ''' Authentication block carrying the parent and user credentials; the same type appears in
        ''' every request class here.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail

        ''' <summary>
        ''' Client account and meter details shared with the other request types.
        ''' </summary>
        Private clientDetailField As ClientDetail

        ''' <summary>
        ''' Optional transaction data; see TransactionDetail.
        ''' </summary>
        Private transactionDetailField As TransactionDetail

        ''' <summary>
        ''' Starts as Nothing, so no Version element is sent until a VersionId is assigned. A new
        ''' VersionId already holds default values.
        ''' </summary>
        Private versionField As VersionId

        ''' <summary>
        ''' Stored separately from WebAuthenticationDetail.ParentCredential; if both are set, both
        ''' are serialized.
        ''' </summary>
        Private parentCredentialField As WebAuthenticationCredential

        ''' <summary>
        ''' Holds any number of WebServiceCategoryType values.
        ''' </summary>
        Private categoriesField() As WebServiceCategoryType

        ''' <summary>
        ''' Uses the same Address type as the subscription request and the parsed contact data.
        ''' </summary>
        Private shippingAddressField As Address

        ''' <summary>
        ''' Structured contact plus address of the user being registered, in contrast to the flat
        ''' Contact type used by Party.
        ''' </summary>
        Private userContactAndAddressField As ParsedContactAndAddress

        ''' <summary>
        ''' Sent as a single string exactly as given; nothing in this class checks its format.
        ''' </summary>
        Private secondaryEmailField As String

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

        Public Property ParentCredential() As WebAuthenticationCredential
            Get
                Return Me.parentCredentialField
            End Get
            Set
                Me.parentCredentialField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as repeated Categories elements with no wrapping element; a Nothing or empty
        ''' array sends no Categories element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Categories")>  _
        Public Property Categories() As WebServiceCategoryType()
            Get
                Return Me.categoriesField
            End Get
            Set
                Me.categoriesField = value
            End Set
        End Property

        Public Property ShippingAddress() As Address
            Get
                Return Me.shippingAddressField
            End Get
            Set
                Me.shippingAddressField = value
            End Set
        End Property

        Public Property UserContactAndAddress() As ParsedContactAndAddress
            Get
                Return Me.userContactAndAddressField
            End Get
            Set
                Me.userContactAndAddressField = value
            End Set
        End Property

        Public Property SecondaryEmail() As String
            Get
                Return Me.secondaryEmailField
            End Get
            Set
                Me.secondaryEmailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds two credentials, parent and user. This type is the authentication block carried by all
    ''' three request types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class WebAuthenticationDetail

        ''' <summary>
        ''' Credential sent as ParentCredential.
        ''' </summary>
        Private parentCredentialField As WebAuthenticationCredential

        ''' <summary>
        ''' Credential sent as UserCredential; RegisterWebUserReply returns a credential of the same
        ''' type under the same name.
        ''' </summary>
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
    ''' Key and password pair. Both are plain strings placed in the SOAP body as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class WebAuthenticationCredential

        ''' <summary>
        ''' Sent as the Key element; Nothing omits it.
        ''' </summary>
        Private keyField As String

        ''' <summary>
        ''' Sent as the Password element; Nothing omits it.
        ''' </summary>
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
    ''' Meter data returned inside SubscriptionReply. Every member is a string except ReconcileTime,
    ''' which has a Specified flag because Date is a value type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class MeterDetail

        ''' <summary>
        ''' Kept as a string, so leading zeros or letters survive the round trip.
        ''' </summary>
        Private meterNumberField As String

        Private groundShipperNumberField As String

        Private epdiCodeField As String

        ''' <summary>
        ''' Only the time of day is exchanged, because of the time data type mapping on the
        ''' property; the date part of this value carries no meaning from the service.
        ''' </summary>
        Private reconcileTimeField As Date

        ''' <summary>
        ''' Backing field for ReconcileTimeSpecified.
        ''' </summary>
        Private reconcileTimeFieldSpecified As Boolean

        ''' <summary>
        ''' Start and end of a tracking number range are separate strings, and nothing here checks
        ''' their order or format.
        ''' </summary>
        Private groundTrackingNumberStartField As String

        Private groundTrackingNumberEndField As String

        Public Property MeterNumber() As String
            Get
                Return Me.meterNumberField
            End Get
            Set
                Me.meterNumberField = value
            End Set
        End Property

        Public Property GroundShipperNumber() As String
            Get
                Return Me.groundShipperNumberField
            End Get
            Set
                Me.groundShipperNumberField = value
            End Set
        End Property

        Public Property EpdiCode() As String
            Get
                Return Me.epdiCodeField
            End Get
            Set
                Me.epdiCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' The time data type makes XmlSerializer read and write this Date as an XML time-of-day
        ''' value rather than a full date and time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property ReconcileTime() As Date
            Get
                Return Me.reconcileTimeField
            End Get
            Set
                Me.reconcileTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, and XmlSerializer finds it by its naming
        ''' convention: ReconcileTime is written only when the flag is True, and the flag is set to
        ''' True when the element is read. Since Date is a value type, this flag is the only way to
        ''' tell a missing time from midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReconcileTimeSpecified() As Boolean
            Get
                Return Me.reconcileTimeFieldSpecified
            End Get
            Set
                Me.reconcileTimeFieldSpecified = value
            End Set
        End Property

        Public Property GroundTrackingNumberStart() As String
            Get
                Return Me.groundTrackingNumberStartField
            End Get
            Set
                Me.groundTrackingNumberStartField = value
            End Set
        End Property

        Public Property GroundTrackingNumberEnd() As String
            Get
                Return Me.groundTrackingNumberEndField
            End Get
            Set
                Me.groundTrackingNumberEndField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response to subscription. Callers should check HighestSeverity and Notifications before
    ''' using MeterDetail or RegisteredServices, which may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class SubscriptionReply

        ''' <summary>
        ''' When the element is absent this keeps the enum default, which is the first member,
        ''' [ERROR]. A missing severity can therefore look like an error unless
        ''' HighestSeveritySpecified is checked.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType

        ''' <summary>
        ''' Set by the serializer when the HighestSeverity element is present in the reply.
        ''' </summary>
        Private highestSeverityFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing when the reply contains no Notifications elements, so check for Nothing before
        ''' looping over it.
        ''' </summary>
        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Meter data assigned by the subscription; Nothing if the reply omits it.
        ''' </summary>
        Private meterDetailField As MeterDetail

        ''' <summary>
        ''' List of services the subscription covers, read from repeated RegisteredServices
        ''' elements.
        ''' </summary>
        Private registeredServicesField() As SubscriptionServiceType

        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property

        ''' <summary>
        ''' Serializer-only flag, excluded from the XML itself; it tells whether HighestSeverity was
        ''' really present or is only the default value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HighestSeveritySpecified() As Boolean
            Get
                Return Me.highestSeverityFieldSpecified
            End Get
            Set
                Me.highestSeverityFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Maps each Notification to its own Notifications element with no wrapping list element.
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

        Public Property MeterDetail() As MeterDetail
            Get
                Return Me.meterDetailField
            End Get
            Set
                Me.meterDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated RegisteredServices elements with no wrapper. An unknown value in the reply
        ''' fails deserialization because it must match a SubscriptionServiceType member name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RegisteredServices")>  _
        Public Property RegisteredServices() As SubscriptionServiceType()
            Get
                Return Me.registeredServicesField
            End Get
            Set
                Me.registeredServicesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One message from the service. It holds a severity, its source and code, the message text in
    ''' plain and localized form, and id/value parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class Notification

        ''' <summary>
        ''' As with HighestSeverity, an absent element leaves this at [ERROR], so read
        ''' SeveritySpecified first.
        ''' </summary>
        Private severityField As NotificationSeverityType

        ''' <summary>
        ''' True only when the Severity element was present.
        ''' </summary>
        Private severityFieldSpecified As Boolean

        Private sourceField As String

        ''' <summary>
        ''' Kept as a string, so compare codes as text.
        ''' </summary>
        Private codeField As String

        Private messageField As String

        ''' <summary>
        ''' Separate from Message; either can be Nothing independently.
        ''' </summary>
        Private localizedMessageField As String

        ''' <summary>
        ''' Parameters for the message, read from repeated MessageParameters elements; Nothing when
        ''' there are none.
        ''' </summary>
        Private messageParametersField() As NotificationParameter

        Public Property Severity() As NotificationSeverityType
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property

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
        ''' Repeated MessageParameters elements with no wrapper map into this array.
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
    ''' Id and value pair attached to a Notification; both are strings with no checks here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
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
    ''' Appears in every request and reply class here. A caller can set CustomerTransactionId and
    ''' Localization and read the same type back from the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class TransactionDetail
        
        ''' <summary>
        ''' Free-form string chosen by the caller; nothing here checks uniqueness or format.
        ''' </summary>
        Private customerTransactionIdField As String
        
        ''' <summary>
        ''' Optional language settings for this transaction.
        ''' </summary>
        Private localizationField As Localization
        
        '''<remarks/>
        Public Property CustomerTransactionId() As String
            Get
                Return Me.customerTransactionIdField
            End Get
            Set
                Me.customerTransactionIdField = value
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class Localization
        
        ''' <summary>
        ''' Language code string, sent as given.
        ''' </summary>
        Private languageCodeField As String
        
        ''' <summary>
        ''' Locale code string, sent as given; either code can be left as Nothing to omit it.
        ''' </summary>
        Private localeCodeField As String
        
        '''<remarks/>
        Public Property LanguageCode() As String
            Get
                Return Me.languageCodeField
            End Get
            Set
                Me.languageCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LocaleCode() As String
            Get
                Return Me.localeCodeField
            End Get
            Set
                Me.localeCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class VersionId
        
        ''' <summary>
        ''' Field initializers run for every new VersionId, including instances XmlSerializer
        ''' creates while reading a reply. Values from the reply then overwrite them, and an element
        ''' the reply omits keeps its default.
        ''' </summary>
        Private serviceIdField As String = "fcas"
        
        ''' <summary>
        ''' Default major number 7; Major, Intermediate and Minor are Integers with no Specified
        ''' flag, so they are always written.
        ''' </summary>
        Private majorField As Integer = 7
        
        ''' <summary>
        ''' Default intermediate number 0.
        ''' </summary>
        Private intermediateField As Integer = 0
        
        ''' <summary>
        ''' Default minor number 0.
        ''' </summary>
        Private minorField As Integer = 0
        
        '''<remarks/>
        Public Property ServiceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set
                Me.serviceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Major() As Integer
            Get
                Return Me.majorField
            End Get
            Set
                Me.majorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Intermediate() As Integer
            Get
                Return Me.intermediateField
            End Get
            Set
                Me.intermediateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Minor() As Integer
            Get
                Return Me.minorField
            End Get
            Set
                Me.minorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class Contact
        
        ''' <summary>
        ''' Flat contact record used by Party. Every field is an optional string, including the
        ''' phone and email fields, and none is checked here.
        ''' </summary>
        Private personNameField As String
        
        Private companyNameField As String
        
        Private phoneNumberField As String
        
        Private phoneExtensionField As String
        
        Private tollFreePhoneNumberField As String
        
        Private pagerNumberField As String
        
        Private faxNumberField As String
        
        ''' <summary>
        ''' Sent exactly as given; the request classes do not check the address format.
        ''' </summary>
        Private eMailAddressField As String
        
        '''<remarks/>
        Public Property PersonName() As String
            Get
                Return Me.personNameField
            End Get
            Set
                Me.personNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneExtension() As String
            Get
                Return Me.phoneExtensionField
            End Get
            Set
                Me.phoneExtensionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TollFreePhoneNumber() As String
            Get
                Return Me.tollFreePhoneNumberField
            End Get
            Set
                Me.tollFreePhoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PagerNumber() As String
            Get
                Return Me.pagerNumberField
            End Get
            Set
                Me.pagerNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set
                Me.faxNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set
                Me.eMailAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class Party
        
        ''' <summary>
        ''' Account number, contact and address grouped together, used as the Subscriber in
        ''' SubscriptionRequest.
        ''' </summary>
        Private accountNumberField As String
        
        ''' <summary>
        ''' Flat Contact rather than the ParsedContact used when registering a web user.
        ''' </summary>
        Private contactField As Contact
        
        ''' <summary>
        ''' Can differ from SubscriptionRequest.AccountShippingAddress; the two are serialized
        ''' separately.
        ''' </summary>
        Private addressField As Address
        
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
        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class Address
        
        ''' <summary>
        ''' Any number of street lines, one element each.
        ''' </summary>
        Private streetLinesField() As String
        
        ''' <summary>
        ''' City name, sent as given.
        ''' </summary>
        Private cityField As String
        
        ''' <summary>
        ''' Codes and names are independent strings; nothing here checks that CountryCode and
        ''' CountryName agree.
        ''' </summary>
        Private stateOrProvinceCodeField As String
        
        Private postalCodeField As String
        
        Private countryCodeField As String
        
        Private countryNameField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("StreetLines")>  _
        Public Property StreetLines() As String()
            Get
                Return Me.streetLinesField
            End Get
            Set
                Me.streetLinesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class SubscriptionRequest
        
        ''' <summary>
        ''' Request body for subscription, sharing the authentication, client, transaction and
        ''' version blocks with the other requests.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        ''' <summary>
        ''' Left as Nothing, no Version element is sent; assign a new VersionId to send its
        ''' defaults.
        ''' </summary>
        Private versionField As VersionId
        
        ''' <summary>
        ''' Free-form identifier string; Nothing omits the element.
        ''' </summary>
        Private cspSolutionIdField As String
        
        ''' <summary>
        ''' The value is sent only if CspTypeSpecified is True. Assigning CspType alone does not set
        ''' that flag, so forgetting it silently drops the element.
        ''' </summary>
        Private cspTypeField As CspType
        
        ''' <summary>
        ''' Backing field for CspTypeSpecified; False by default.
        ''' </summary>
        Private cspTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Party that is subscribing, holding its own account number, contact and address.
        ''' </summary>
        Private subscriberField As Party
        
        ''' <summary>
        ''' Shipping address for the account, separate from Subscriber.Address.
        ''' </summary>
        Private accountShippingAddressField As Address
        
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
        Public Property CspSolutionId() As String
            Get
                Return Me.cspSolutionIdField
            End Get
            Set
                Me.cspSolutionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CspType() As CspType
            Get
                Return Me.cspTypeField
            End Get
            Set
                Me.cspTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CspTypeSpecified() As Boolean
            Get
                Return Me.cspTypeFieldSpecified
            End Get
            Set
                Me.cspTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subscriber() As Party
            Get
                Return Me.subscriberField
            End Get
            Set
                Me.subscriberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccountShippingAddress() As Address
            Get
                Return Me.accountShippingAddressField
            End Get
            Set
                Me.accountShippingAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class ClientDetail
        
        ''' <summary>
        ''' Identifies the calling client. AccountNumber, MeterNumber and IntegratorId are plain
        ''' strings; Region is optional through RegionSpecified.
        ''' </summary>
        Private accountNumberField As String
        
        ''' <summary>
        ''' Same kind of meter number that MeterDetail returns in a subscription reply.
        ''' </summary>
        Private meterNumberField As String
        
        Private integratorIdField As String
        
        ''' <summary>
        ''' Ignored during serialization unless RegionSpecified is True; the enum default is APAC,
        ''' its first member.
        ''' </summary>
        Private regionField As ExpressRegionCode
        
        ''' <summary>
        ''' Backing field for RegionSpecified, False until set.
        ''' </summary>
        Private regionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Localization of its own, separate from TransactionDetail.Localization.
        ''' </summary>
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class VersionCaptureReply
        
        ''' <summary>
        ''' Response to versionCapture. It carries only status information: severity, notifications,
        ''' transaction and version.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' True only if HighestSeverity was present; without it HighestSeverity reads as [ERROR].
        ''' </summary>
        Private highestSeverityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing when the reply has no notifications.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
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
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HighestSeveritySpecified() As Boolean
            Get
                Return Me.highestSeverityFieldSpecified
            End Get
            Set
                Me.highestSeverityFieldSpecified = value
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
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class VersionCaptureRequest
        
        ''' <summary>
        ''' Request body for versionCapture; beyond the shared blocks it adds two optional strings.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' Optional location string sent as given.
        ''' </summary>
        Private originLocationIdField As String
        
        ''' <summary>
        ''' Optional platform string sent as given; Nothing omits the element.
        ''' </summary>
        Private vendorProductPlatformField As String
        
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
        Public Property OriginLocationId() As String
            Get
                Return Me.originLocationIdField
            End Get
            Set
                Me.originLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VendorProductPlatform() As String
            Get
                Return Me.vendorProductPlatformField
            End Get
            Set
                Me.vendorProductPlatformField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class RegisterWebUserReply
        
        ''' <summary>
        ''' Response to registerWebUser. Besides the status fields it can return a new user
        ''' credential and a client product identifier.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Check this before trusting HighestSeverity, whose unset value is [ERROR].
        ''' </summary>
        Private highestSeverityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing when the reply has no notifications.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' Credential returned by the service, of the same type as the one sent in
        ''' WebAuthenticationDetail.UserCredential; it may be Nothing when registration fails.
        ''' </summary>
        Private userCredentialField As WebAuthenticationCredential
        
        ''' <summary>
        ''' Plain string identifier; Nothing if the reply omits it.
        ''' </summary>
        Private clientProductIdField As String
        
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
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HighestSeveritySpecified() As Boolean
            Get
                Return Me.highestSeverityFieldSpecified
            End Get
            Set
                Me.highestSeverityFieldSpecified = value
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
        Public Property UserCredential() As WebAuthenticationCredential
            Get
                Return Me.userCredentialField
            End Get
            Set
                Me.userCredentialField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientProductId() As String
            Get
                Return Me.clientProductIdField
            End Get
            Set
                Me.clientProductIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class ParsedPersonName
        
        ''' <summary>
        ''' Person name split into prefix, title, first, middle and last name, and suffix. Used by
        ''' ParsedContact instead of a single name string.
        ''' </summary>
        Private prefixField As String
        
        ''' <summary>
        ''' This person-level title is distinct from ParsedContact.Title; both can be sent.
        ''' </summary>
        Private titleField As String
        
        Private firstNameField As String
        
        Private middleNameField As String
        
        Private lastNameField As String
        
        Private suffixField As String
        
        '''<remarks/>
        Public Property Prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Suffix() As String
            Get
                Return Me.suffixField
            End Get
            Set
                Me.suffixField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class ParsedContact
        
        ''' <summary>
        ''' Structured contact used for web user registration. Unlike Contact, it keeps a
        ''' ParsedPersonName and splits the phone number into country code, area code and number.
        ''' </summary>
        Private personNameField As ParsedPersonName
        
        Private titleField As String
        
        Private companyNameField As String
        
        ''' <summary>
        ''' The three phone parts are independent strings and are not joined or checked here.
        ''' </summary>
        Private phoneNumberCountryCodeField As String
        
        Private phoneNumberAreaCodeField As String
        
        Private phoneNumberField As String
        
        ''' <summary>
        ''' Extension kept apart from the number.
        ''' </summary>
        Private phoneExtensionField As String
        
        Private pagerNumberField As String
        
        Private faxNumberField As String
        
        ''' <summary>
        ''' Email string sent as given.
        ''' </summary>
        Private eMailAddressField As String
        
        '''<remarks/>
        Public Property PersonName() As ParsedPersonName
            Get
                Return Me.personNameField
            End Get
            Set
                Me.personNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneNumberCountryCode() As String
            Get
                Return Me.phoneNumberCountryCodeField
            End Get
            Set
                Me.phoneNumberCountryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneNumberAreaCode() As String
            Get
                Return Me.phoneNumberAreaCodeField
            End Get
            Set
                Me.phoneNumberAreaCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneExtension() As String
            Get
                Return Me.phoneExtensionField
            End Get
            Set
                Me.phoneExtensionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PagerNumber() As String
            Get
                Return Me.pagerNumberField
            End Get
            Set
                Me.pagerNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set
                Me.faxNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set
                Me.eMailAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class ParsedContactAndAddress
        
        ''' <summary>
        ''' Pairs a ParsedContact with an Address for RegisterWebUserRequest.UserContactAndAddress.
        ''' </summary>
        Private contactField As ParsedContact
        
        ''' <summary>
        ''' Same Address type used elsewhere; its StreetLines array follows the same
        ''' repeated-element rule.
        ''' </summary>
        Private addressField As Address
        
        '''<remarks/>
        Public Property Contact() As ParsedContact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class registerWebUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw Results array from InvokeCompletedEventArgs, kept as received until Result is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so only code in this assembly, such as the proxy's completion
        ''' callback, builds these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RegisterWebUserReply
            Get
                ' RaiseExceptionIfNecessary throws when the call failed or was cancelled, so
                ' Result never returns a reply from a failed call. Check e.Error or e.Cancelled
                ' first to avoid the exception.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is the reply object, just as in the blocking registerWebUser method.
                Return CType(Me.results(0),RegisterWebUserReply)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class versionCaptureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results for versionCapture, read only through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by the proxy's completion callback from the base completion data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VersionCaptureReply
            Get
                ' Throws for a failed or cancelled versionCapture call instead of returning a
                ' reply.
                Me.RaiseExceptionIfNecessary
                ' Index 0 holds the VersionCaptureReply.
                Return CType(Me.results(0),VersionCaptureReply)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class subscriptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results for subscription, read only through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly, from the completion data of InvokeAsync.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SubscriptionReply
            Get
                ' Throws when Error is set or Cancelled is True, so check those first in the
                ' handler.
                Me.RaiseExceptionIfNecessary
                ' Index 0 holds the SubscriptionReply.
                Return CType(Me.results(0),SubscriptionReply)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' These enums map each member name directly to its XML text, so renaming a member changes what
    ''' is sent and what is accepted, and a value in a reply that matches no member makes
    ''' deserialization throw. NotificationSeverityType lists ERROR first, so that is the default
    ''' when a severity was never read. The three delegate types at the end are the handler
    ''' signatures for the Completed events; each receives the proxy as sender and the typed args
    ''' for its operation.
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
