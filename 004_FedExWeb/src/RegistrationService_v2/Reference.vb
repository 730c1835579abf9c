Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RegistrationService_v2

    ''' <summary>
    ''' SOAP client for the registration service. The synchronous methods block the caller until the
    ''' HTTP reply arrives. Each ...Async method returns at once and later raises the matching
    ''' ...Completed event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RegistrationServiceSoapBinding", [Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class RegistrationService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Private registerWebUserOperationCompleted As System.Threading.SendOrPostCallback

        Private versionCaptureOperationCompleted As System.Threading.SendOrPostCallback

        Private subscriptionOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' True once the caller has chosen credentials, or once the Url is not a local test server.
        ''' While False, changing Url to a remote host turns default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' The endpoint comes from application settings, so it can be changed without recompiling.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = Global.FedExWeb.My.MySettings.Default.FedExWeb_WebReference_RegistrationService
            ' Only a localhost endpoint on port 1024 or above gets the Windows login credentials
            ' automatically. Any other endpoint keeps the base default, and later Url changes
            ' leave credentials untouched.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Shadows, not Overrides: the credential rule runs only when Url is set through a
        ''' RegistrationService reference. Setting it through a SoapHttpClientProtocol-typed
        ''' variable skips the check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The old base Url is tested before it is replaced. Credentials are dropped only
                ' when moving from an automatic local setup to a non-local address, so they are
                ' not sent to a remote host.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Any explicit assignment, even to False, marks the choice as the caller's. Later Url
        ''' changes no longer alter it.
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
        ''' Raised from the completion callbacks only. If no handler is attached when a call
        ''' finishes, its reply and any error are discarded.
        ''' </summary>
        Public Event registerWebUserCompleted As registerWebUserCompletedEventHandler

        Public Event versionCaptureCompleted As versionCaptureCompletedEventHandler

        Public Event subscriptionCompleted As subscriptionCompletedEventHandler

        ''' <summary>
        ''' With Bare style, the request object itself is the SOAP body element. The SOAP action
        ''' string must match the service's binding. The name passed to Invoke must equal this
        ''' method's name, because the base class reads the SOAP attributes from the method of that
        ''' name. results(0) is the single reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/registration/v7/registerWebUser", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function registerWebUser(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/registration/v7")> ByVal RegisterWebUserRequest As RegisterWebUserRequest) As <System.Xml.Serialization.XmlElementAttribute("RegisterWebUserReply", [Namespace]:="http://fedex.com/ws/registration/v7")> RegisterWebUserReply
            Dim results() As Object = Me.Invoke("registerWebUser", New Object() {RegisterWebUserRequest})
            Return CType(results(0),RegisterWebUserReply)
        End Function

        Public Overloads Sub registerWebUserAsync(ByVal RegisterWebUserRequest As RegisterWebUserRequest)
            Me.registerWebUserAsync(RegisterWebUserRequest, Nothing)
        End Sub

        ''' <summary>
        ''' userState identifies the call for CancelAsync and comes back in the event args. While a
        ''' call is pending, starting another with the same userState, including Nothing, is
        ''' rejected. Use a distinct object for each overlapping call.
        ''' </summary>
        Public Overloads Sub registerWebUserAsync(ByVal RegisterWebUserRequest As RegisterWebUserRequest, ByVal userState As Object)
            ' The delegate is created once and reused by every later call.
            If (Me.registerWebUserOperationCompleted Is Nothing) Then
                Me.registerWebUserOperationCompleted = AddressOf Me.OnregisterWebUserOperationCompleted
            End If
            Me.InvokeAsync("registerWebUser", New Object() {RegisterWebUserRequest}, Me.registerWebUserOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The callback runs in the synchronization context captured when the call started. In
        ''' Windows Forms this is the UI thread if the call began there, so handlers may touch
        ''' controls. A failure arrives in Error rather than being thrown here.
        ''' </summary>
        Private Sub OnregisterWebUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.registerWebUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent registerWebUserCompleted(Me, New registerWebUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same request and reply pattern as registerWebUser, for the versionCapture operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/registration/v7/versionCapture", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function versionCapture(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/registration/v7")> ByVal VersionCaptureRequest As VersionCaptureRequest) As <System.Xml.Serialization.XmlElementAttribute("VersionCaptureReply", [Namespace]:="http://fedex.com/ws/registration/v7")> VersionCaptureReply
            Dim results() As Object = Me.Invoke("versionCapture", New Object() {VersionCaptureRequest})
            Return CType(results(0),VersionCaptureReply)
        End Function

        Public Overloads Sub versionCaptureAsync(ByVal VersionCaptureRequest As VersionCaptureRequest)
            Me.versionCaptureAsync(VersionCaptureRequest, Nothing)
        End Sub

        Public Overloads Sub versionCaptureAsync(ByVal VersionCaptureRequest As VersionCaptureRequest, ByVal userState As Object)
            If (Me.versionCaptureOperationCompleted Is Nothing) Then
                Me.versionCaptureOperationCompleted = AddressOf Me.OnversionCaptureOperationCompleted
            End If
            Me.InvokeAsync("versionCapture", New Object() {VersionCaptureRequest}, Me.versionCaptureOperationCompleted, userState)
        End Sub

        Private Sub OnversionCaptureOperationCompleted(ByVal arg As Object)
            If (Not (Me.versionCaptureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent versionCaptureCompleted(Me, New versionCaptureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for the subscription operation. The reply carries the meter details and
        ''' registered services.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/registration/v7/subscription", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function subscription(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/registration/v7")> ByVal SubscriptionRequest As SubscriptionRequest) As <System.Xml.Serialization.XmlElementAttribute("SubscriptionReply", [Namespace]:="http://fedex.com/ws/registration/v7")> SubscriptionReply
            Dim results() As Object = Me.Invoke("subscription", New Object() {SubscriptionRequest})
            Return CType(results(0),SubscriptionReply)
        End Function

        Public Overloads Sub subscriptionAsync(ByVal SubscriptionRequest As SubscriptionRequest)
            Me.subscriptionAsync(SubscriptionRequest, Nothing)
        End Sub

        Public Overloads Sub subscriptionAsync(ByVal SubscriptionRequest As SubscriptionRequest, ByVal userState As Object)
            If (Me.subscriptionOperationCompleted Is Nothing) Then
                Me.subscriptionOperationCompleted = AddressOf Me.OnsubscriptionOperationCompleted
            End If
            Me.InvokeAsync("subscription", New Object() {SubscriptionRequest}, Me.subscriptionOperationCompleted, userState)
        End Sub

        Private Sub OnsubscriptionOperationCompleted(ByVal arg As Object)
            If (Not (Me.subscriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent subscriptionCompleted(Me, New subscriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Cancels only the pending call started with this same userState. Its Completed event
        ''' still fires, with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed Url throws UriFormatException here. That exception surfaces
            ' from the constructor or from the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    ''' <summary>
    ''' Request to create a web user. Categories is written as repeated sibling elements, one per
    ''' entry, and Nothing sends none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class RegisterWebUserRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        Private parentCredentialField As WebAuthenticationCredential

        Private categoriesField() As WebServiceCategoryType

        Private shippingAddressField As Address

        Private userContactAndAddressField As ParsedContactAndAddress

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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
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
    ''' Key and Password go into the SOAP body as plain element text. Whatever protects them in
    ''' transit comes from the scheme of Url. Because the class is Serializable, the password is
    ''' also included if the object is serialized elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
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
    ''' Meter data returned after subscribing. The numbers stay as strings, so leading zeros are
    ''' kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class MeterDetail

        Private meterNumberField As String

        Private groundShipperNumberField As String

        Private epdiCodeField As String

        Private reconcileTimeField As Date

        Private reconcileTimeFieldSpecified As Boolean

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
        ''' DataType "time" carries only the time of day. Read only the time portion of this Date,
        ''' and only when ReconcileTimeSpecified is True.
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
    ''' Reply to a subscription request. Check HighestSeverity and Notifications before using
    ''' MeterDetail or RegisteredServices.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
    Public Class SubscriptionReply

        Private highestSeverityField As NotificationSeverityType

        Private highestSeverityFieldSpecified As Boolean

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        Private meterDetailField As MeterDetail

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
        ''' When False, HighestSeverity holds only the enum's zero value and says nothing about the
        ''' outcome.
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
        ''' No Notification elements in the reply leaves this as Nothing, so test for that before
        ''' looping.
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
        ''' Each RegisteredServices element in the reply becomes one entry here. The array may be
        ''' Nothing when none were returned.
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
    ''' One message from the service. Severity is meaningful only when SeveritySpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/registration/v7")>  _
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
    ''' A named value referred to by a Notification, held as an Id and Value pair of strings.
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
End Namespace
