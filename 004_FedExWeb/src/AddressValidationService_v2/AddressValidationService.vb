Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AddressValidationService_v2
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AddressValidationServiceSoapBinding", [Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class AddressValidationService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the asynchronous call, created on the first
        ''' addressValidationAsync and then reused by every later asynchronous call on this
        ''' instance, so a new delegate is not made for each request.
        ''' </summary>
        Private addressValidationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials reflects a choice made through the shadowing
        ''' property. It is False only after the constructor turned credentials on by itself for a
        ''' localhost endpoint. The Url setter uses it to undo that automatic choice when the
        ''' endpoint moves off localhost, while any value set through UseDefaultCredentials is left
        ''' alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first; the Url assignment below goes through the shadowing
            ' setter, which reads MyBase.Url, and that value is still Nothing at this point.
            MyBase.New
            ' With MyBase.Url still Nothing, IsLocalFileSystemWebService returns False for the old
            ' value, so the setter's reset check cannot fire during construction.
            Me.Url = Global.FedExWeb.My.MySettings.Default.FedExWeb_AddressValidationService_v2_AddressValidationService
            ' A localhost endpoint on port 1024 or above gets the default credentials switched on
            ' automatically; any other endpoint leaves the base class's value untouched.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Setting the shadowing property marks the flag True, so the next line must come
                ' after it to record that this choice was automatic rather than the caller's.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the flag starts True, so no later Url change will clear
                ' the credentials setting, whatever the caller does with it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url only to add the credentials reset. Callers holding this object
        ''' through a base-class reference bypass it, as Shadows does not override.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Three conditions must all hold: the old address is local, credentials were
                ' turned on automatically, and the new address is not local. Example: constructed
                ' on localhost port 8080, then pointed at a remote host, credentials are switched
                ' off; had the caller set UseDefaultCredentials itself, or were the new address
                ' also local on a high port, they would stay as they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False; going through
                    ' Me.UseDefaultCredentials would record the reset as an explicit choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The check above reads the old address from MyBase.Url, so this assignment has to
                ' come after it.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only so that any assignment through this class is remembered
        ''' as explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Apart from the constructor, nothing sets the flag back to False, so after any
                ' assignment here the Url setter never changes this value again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event addressValidationCompleted As addressValidationCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/addressvalidation/v4/addressValidation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function addressValidation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")> ByVal AddressValidationRequest As AddressValidationRequest) As <System.Xml.Serialization.XmlElementAttribute("AddressValidationReply", [Namespace]:="http://fedex.com/ws/addressvalidation/v4")> AddressValidationReply
            ' Blocking SOAP call: the request is written as the bare AddressValidationRequest
            ' element in the v4 namespace, and a SOAP fault or transport failure comes back as an
            ' exception from Invoke rather than as a reply.
            Dim results() As Object = Me.Invoke("addressValidation", New Object() {AddressValidationRequest})
            ' The reply is the operation's only return value, so it is always in the first slot of
            ' the results array.
            Return CType(results(0),AddressValidationReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addressValidationAsync(ByVal AddressValidationRequest As AddressValidationRequest)
            ' Overload without a user state; the completion event then reports Nothing as its
            ' UserState.
            Me.addressValidationAsync(AddressValidationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addressValidationAsync(ByVal AddressValidationRequest As AddressValidationRequest, ByVal userState As Object)
            ' Lazy creation of the shared callback; the check makes the delegate be built once per
            ' instance.
            If (Me.addressValidationOperationCompleted Is Nothing) Then
                Me.addressValidationOperationCompleted = AddressOf Me.OnaddressValidationOperationCompleted
            End If
            ' Returns at once. When the call ends, the base class invokes the callback through the
            ' synchronization context captured when the call started, so in a forms application
            ' the completion event is raised on the thread that made the call.
            Me.InvokeAsync("addressValidation", New Object() {AddressValidationRequest}, Me.addressValidationOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddressValidationOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the finished call is dropped silently, its reply and any
            ' error included.
            If (Not (Me.addressValidationCompletedEvent) Is Nothing) Then
                ' Results, Error, Cancelled and UserState are copied from the base class's
                ' arguments into the typed arguments, whose Result property then checks them
                ' before handing out the reply.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addressValidationCompleted(Me, New addressValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with this same userState object; calls
            ' started with a different state are not affected.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' True only for a host named localhost, in any letter case, on a port of 1024 or more.
        ''' Example: localhost on port 8080 gives True; localhost with no port on http uses the
        ''' default port 80 and gives False; a numeric loopback address gives False because the host
        ''' is compared as text.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Nothing and empty give False before any Uri is built, so an unset address never
                ' counts as local.
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here, which then surfaces
            ' from the constructor or from the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' When the address names no port, Uri.Port is the scheme's default, so plain http or
            ' https on localhost stays below 1024.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class AddressValidationRequest
        
        ''' <summary>
        ''' Credential block sent with the request; the other detail blocks follow it in this order.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private inEffectAsOfTimestampField As Date
        
        ''' <summary>
        ''' A Date can never be Nothing, so the serializer writes InEffectAsOfTimestamp only when
        ''' this flag is True; leaving it False omits the element and the timestamp's value is
        ''' ignored.
        ''' </summary>
        Private inEffectAsOfTimestampSpecifiedField As Boolean
        
        ''' <summary>
        ''' Each item is written as its own repeated AddressesToValidate element with no wrapper
        ''' element; Nothing or an empty array sends no addresses at all.
        ''' </summary>
        Private addressesToValidateField() As AddressToValidate
        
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
        Public Property InEffectAsOfTimestamp() As Date
            Get
                Return Me.inEffectAsOfTimestampField
            End Get
            Set
                Me.inEffectAsOfTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property InEffectAsOfTimestampSpecified() As Boolean
            Get
                Return Me.inEffectAsOfTimestampSpecifiedField
            End Get
            Set
                Me.inEffectAsOfTimestampSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AddressesToValidate")>  _
        Public Property AddressesToValidate() As AddressToValidate()
            Get
                Return Me.addressesToValidateField
            End Get
            Set
                Me.addressesToValidateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class AddressToValidate
        
        ''' <summary>
        ''' A result carries a ClientReferenceId of its own, which a caller can compare with this
        ''' value to pair each result with the address it came from.
        ''' </summary>
        Private clientReferenceIdField As String
        
        Private addressField As Address
        
        '''<remarks/>
        Public Property ClientReferenceId() As String
            Get
                Return Me.clientReferenceIdField
            End Get
            Set
                Me.clientReferenceIdField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class AddressValidationReply
        
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Read from repeated Notifications elements; stays Nothing when the reply holds none, so
        ''' callers must check for Nothing before looping.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private replyTimestampField As Date
        
        ''' <summary>
        ''' Set True by the serializer only when the reply contains a ReplyTimestamp element; while
        ''' False, ReplyTimestamp holds Date's default value, not a time from the reply.
        ''' </summary>
        Private replyTimestampSpecifiedField As Boolean
        
        ''' <summary>
        ''' Repeated AddressResults elements; the array stays Nothing, not empty, when the reply
        ''' carries no results.
        ''' </summary>
        Private addressResultsField() As AddressValidationResult
        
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
        Public Property ReplyTimestamp() As Date
            Get
                Return Me.replyTimestampField
            End Get
            Set
                Me.replyTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReplyTimestampSpecified() As Boolean
            Get
                Return Me.replyTimestampSpecifiedField
            End Get
            Set
                Me.replyTimestampSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AddressResults")>  _
        Public Property AddressResults() As AddressValidationResult()
            Get
                Return Me.addressResultsField
            End Get
            Set
                Me.addressResultsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class AddressValidationResult
        
        Private clientReferenceIdField As String
        
        Private stateField As OperationalAddressStateType
        
        ''' <summary>
        ''' False means the reply had no State element; State then reads as the first member of its
        ''' enumeration, which is not a value the reply gave.
        ''' </summary>
        Private stateSpecifiedField As Boolean
        
        Private classificationField As FedExAddressClassificationType
        
        ''' <summary>
        ''' Same rule as StateSpecified: while False, Classification holds the enumeration's
        ''' default, not a value the reply gave.
        ''' </summary>
        Private classificationSpecifiedField As Boolean
        
        Private effectiveAddressField As Address
        
        Private parsedAddressPartsDetailField As ParsedAddressPartsDetail
        
        ''' <summary>
        ''' Name and value pairs, each read from its own repeated Attributes element; stays Nothing
        ''' when none are present.
        ''' </summary>
        Private attributesField() As AddressAttribute
        
        '''<remarks/>
        Public Property ClientReferenceId() As String
            Get
                Return Me.clientReferenceIdField
            End Get
            Set
                Me.clientReferenceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As OperationalAddressStateType
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StateSpecified() As Boolean
            Get
                Return Me.stateSpecifiedField
            End Get
            Set
                Me.stateSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Classification() As FedExAddressClassificationType
            Get
                Return Me.classificationField
            End Get
            Set
                Me.classificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClassificationSpecified() As Boolean
            Get
                Return Me.classificationSpecifiedField
            End Get
            Set
                Me.classificationSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EffectiveAddress() As Address
            Get
                Return Me.effectiveAddressField
            End Get
            Set
                Me.effectiveAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ParsedAddressPartsDetail() As ParsedAddressPartsDetail
            Get
                Return Me.parsedAddressPartsDetailField
            End Get
            Set
                Me.parsedAddressPartsDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Attributes")>  _
        Public Property Attributes() As AddressAttribute()
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class AddressAttribute
        
        ''' <summary>
        ''' Both name and value stay as text; any conversion to numbers or flags is left to the
        ''' caller.
        ''' </summary>
        Private nameField As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class ParsedAddressPartsDetail
        
        Private parsedPostalCodeField As ParsedPostalCodeDetail
        
        '''<remarks/>
        Public Property ParsedPostalCode() As ParsedPostalCodeDetail
            Get
                Return Me.parsedPostalCodeField
            End Get
            Set
                Me.parsedPostalCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class ParsedPostalCodeDetail
        
        ''' <summary>
        ''' The postal code parts are kept as strings, so leading zeros and any letters survive
        ''' unchanged.
        ''' </summary>
        Private baseField As String
        
        Private addOnField As String
        
        Private deliveryPointField As String
        
        '''<remarks/>
        Public Property Base() As String
            Get
                Return Me.baseField
            End Get
            Set
                Me.baseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AddOn() As String
            Get
                Return Me.addOnField
            End Get
            Set
                Me.addOnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryPoint() As String
            Get
                Return Me.deliveryPointField
            End Get
            Set
                Me.deliveryPointField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Class addressValidationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results from the finished call; the reply sits in the first slot, as in the
        ''' synchronous method.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the proxy's completion handler, creates
        ''' these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AddressValidationReply
            Get
                ' Throws InvalidOperationException if the call was cancelled, or
                ' TargetInvocationException wrapping Error if it failed, so a reply is only
                ' returned for a call that succeeded.
                Me.RaiseExceptionIfNecessary
                ' Reached only on success, when the first result slot holds the deserialized
                ' reply.
                Return CType(Me.results(0),AddressValidationReply)
            End Get
        End Property
    End Class
End Namespace
