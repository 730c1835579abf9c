' Talks to a SOAP shipping service over HTTP and defines the XML-serializable request types it
' sends. ShipService inherits SoapHttpClientProtocol. Each of its five operations has a blocking
' method that passes the request to Invoke and casts the first result. Each also has an
' asynchronous pair that caches a completion delegate, calls InvokeAsync and later raises a
' matching Completed event if a handler is attached. The shadowed Url and UseDefaultCredentials
' share a flag, so leaving a localhost endpoint turns default credentials off unless the caller
' set them. The data classes are property bags whose attributes fix element names and namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipOne_v14
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ShipServiceSoapBinding", [Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for asynchronous processTag calls, created on the first
        ''' processTagAsync call and reused afterwards. The four fields below play the same role for
        ''' their own operations, and each stays Nothing until its operation is first called
        ''' asynchronously.
        ''' </summary>
        Private processTagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private processShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteTagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private validateShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor itself turned on default credentials for a localhost
        ''' URL. Any assignment through the shadowed UseDefaultCredentials, or a non-local URL at
        ''' construction, sets it True, and after that the Url setter never changes credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings and is assigned through the shadowed
            ' Url setter. At this point the flag is still False, so the setter's credential switch
            ' can fire only if the base URL already names a localhost endpoint. A non-empty
            ' settings value that is not an absolute URI makes New System.Uri throw in the check
            ' below, so construction fails.
            Me.Url = My.MySettings.Default.FedExWeb_ShipOne_v14_ShipService
            ' Example: a settings URL on localhost port 8080 passes the check, so requests carry
            ' the credentials of the current security context. Port 80, or any other host, does
            ' not pass and credentials are left at the base default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the assignment above, because the shadowed UseDefaultCredentials
                ' setter marks the flag True. Resetting it to False records that the choice was
                ' automatic, so a later Url change may undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting URL counts as an explicit choice. The Url setter will then
                ' not alter credentials for this instance, even if it is later pointed at
                ' localhost and then away again.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, so the credential logic runs only when Url is set through a
        ''' ShipService-typed reference. Assigning through a variable of the base type goes straight
        ''' to the base property and skips the check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The switch needs all three tests to pass: old URL local, credentials never set
                ' explicitly, new URL not local. Example: built with localhost port 8080, then Url
                ' set to a remote host, default credentials are turned off before the change.
                ' Setting another localhost port of 1024 or more leaves them on. A new value of
                ' Nothing counts as non-local, so it also turns them off.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Uses the base property so the flag stays False. The stored URL is now
                    ' remote, so later Url changes fail the first test and credentials stay as
                    ' they are unless set directly.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned last because the test above must see the previous URL in MyBase.Url;
                ' swapping the order would compare the new URL with itself.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the current value, marks the choice as explicit. Only
                ' the constructor resets the flag, so this disables the automatic switch in the
                ' Url setter for the rest of the instance's life.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event processTagCompleted As processTagCompletedEventHandler
        
        '''<remarks/>
        Public Event processShipmentCompleted As processShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteTagCompleted As deleteTagCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteShipmentCompleted As deleteShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event validateShipmentCompleted As validateShipmentCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/processTag", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processTag(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ProcessTagRequest As ProcessTagRequest) As <System.Xml.Serialization.XmlElementAttribute("ProcessTagReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ProcessTagReply
            ' Invoke serializes the request as a bare, literal SOAP body using the method
            ' attribute above, posts it to Url and blocks until the reply arrives. An error reply
            ' or a transport failure surfaces as an exception instead of a result. results(0)
            ' holds the deserialized ProcessTagReply element.
            Dim results() As Object = Me.Invoke("processTag", New Object() {ProcessTagRequest})
            Return CType(results(0),ProcessTagReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub processTagAsync(ByVal ProcessTagRequest As ProcessTagRequest)
            ' Passes Nothing as userState, so the completion event reports Nothing as UserState
            ' and handlers cannot tell concurrent calls apart by their state.
            Me.processTagAsync(ProcessTagRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub processTagAsync(ByVal ProcessTagRequest As ProcessTagRequest, ByVal userState As Object)
            ' The delegate is made once and reused. The check has no lock, so two first calls
            ' racing on different threads may each create one, and both point at the same handler.
            If (Me.processTagOperationCompleted Is Nothing) Then
                Me.processTagOperationCompleted = AddressOf Me.OnprocessTagOperationCompleted
            End If
            ' Returns at once while the base class runs the request in the background. When the
            ' request finishes, the base class calls the cached delegate with an
            ' InvokeCompletedEventArgs, through the synchronization context captured for the
            ' operation, such as a UI thread.
            Me.InvokeAsync("processTag", New Object() {ProcessTagRequest}, Me.processTagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the async path; it turns the base class's generic completion data
        ''' into the typed processTagCompleted event.
        ''' </summary>
        Private Sub OnprocessTagOperationCompleted(ByVal arg As Object)
            ' processTagCompletedEvent is the hidden backing field Visual Basic creates for the
            ' event. When no handler is attached, the result, error and cancellation flag are
            ' discarded without being read.
            If (Not (Me.processTagCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs here; an argument of another type
                ' would make CType throw.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values unchanged: the result array, the exception
                ' if the call failed, the cancellation flag and the caller's userState.
                RaiseEvent processTagCompleted(Me, New processTagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/processShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ProcessShipmentRequest As ProcessShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ProcessShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ProcessShipmentReply
            ' Same flow as processTag: ProcessShipmentRequest becomes the single body element, and
            ' the first result is cast to ProcessShipmentReply.
            Dim results() As Object = Me.Invoke("processShipment", New Object() {ProcessShipmentRequest})
            Return CType(results(0),ProcessShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub processShipmentAsync(ByVal ProcessShipmentRequest As ProcessShipmentRequest)
            Me.processShipmentAsync(ProcessShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub processShipmentAsync(ByVal ProcessShipmentRequest As ProcessShipmentRequest, ByVal userState As Object)
            If (Me.processShipmentOperationCompleted Is Nothing) Then
                Me.processShipmentOperationCompleted = AddressOf Me.OnprocessShipmentOperationCompleted
            End If
            Me.InvokeAsync("processShipment", New Object() {ProcessShipmentRequest}, Me.processShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnprocessShipmentOperationCompleted(ByVal arg As Object)
            ' Same guard as the processTag handler: nothing is built or raised unless a
            ' processShipmentCompleted handler is attached.
            If (Not (Me.processShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent processShipmentCompleted(Me, New processShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/deleteTag", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteTag(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal DeleteTagRequest As DeleteTagRequest) As <System.Xml.Serialization.XmlElementAttribute("ShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ShipmentReply
            ' deleteTag, deleteShipment and validateShipment all return ShipmentReply under the
            ' element name ShipmentReply, so their replies can be handled by shared code.
            ' processTag and processShipment each have their own reply type.
            Dim results() As Object = Me.Invoke("deleteTag", New Object() {DeleteTagRequest})
            Return CType(results(0),ShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub deleteTagAsync(ByVal DeleteTagRequest As DeleteTagRequest)
            Me.deleteTagAsync(DeleteTagRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteTagAsync(ByVal DeleteTagRequest As DeleteTagRequest, ByVal userState As Object)
            If (Me.deleteTagOperationCompleted Is Nothing) Then
                Me.deleteTagOperationCompleted = AddressOf Me.OndeleteTagOperationCompleted
            End If
            Me.InvokeAsync("deleteTag", New Object() {DeleteTagRequest}, Me.deleteTagOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteTagOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteTagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteTagCompleted(Me, New deleteTagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/deleteShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal DeleteShipmentRequest As DeleteShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ShipmentReply
            ' Sends the DeleteShipmentRequest and blocks for a ShipmentReply; failures come back
            ' as exceptions from Invoke, as in the other operations.
            Dim results() As Object = Me.Invoke("deleteShipment", New Object() {DeleteShipmentRequest})
            Return CType(results(0),ShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub deleteShipmentAsync(ByVal DeleteShipmentRequest As DeleteShipmentRequest)
            Me.deleteShipmentAsync(DeleteShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteShipmentAsync(ByVal DeleteShipmentRequest As DeleteShipmentRequest, ByVal userState As Object)
            If (Me.deleteShipmentOperationCompleted Is Nothing) Then
                Me.deleteShipmentOperationCompleted = AddressOf Me.OndeleteShipmentOperationCompleted
            End If
            Me.InvokeAsync("deleteShipment", New Object() {DeleteShipmentRequest}, Me.deleteShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteShipmentCompleted(Me, New deleteShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/validateShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function validateShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ValidateShipmentRequest As ValidateShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ShipmentReply
            ' ValidateShipmentRequest has the same five members as ProcessTagRequest, so a filled
            ' request can be copied member by member between the two types. The reply here is the
            ' shared ShipmentReply.
            Dim results() As Object = Me.Invoke("validateShipment", New Object() {ValidateShipmentRequest})
            Return CType(results(0),ShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub validateShipmentAsync(ByVal ValidateShipmentRequest As ValidateShipmentRequest)
            Me.validateShipmentAsync(ValidateShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub validateShipmentAsync(ByVal ValidateShipmentRequest As ValidateShipmentRequest, ByVal userState As Object)
            If (Me.validateShipmentOperationCompleted Is Nothing) Then
                Me.validateShipmentOperationCompleted = AddressOf Me.OnvalidateShipmentOperationCompleted
            End If
            Me.InvokeAsync("validateShipment", New Object() {ValidateShipmentRequest}, Me.validateShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalidateShipmentOperationCompleted(ByVal arg As Object)
            ' Like the other handlers, this drops the completion data when no
            ' validateShipmentCompleted handler is attached.
            If (Not (Me.validateShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent validateShipmentCompleted(Me, New validateShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base CancelAsync. The userState should be the same object passed to
            ' the Async overload so the pending call can be matched. A cancelled call reports
            ' Cancelled as True in its Completed event.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is localhost, compared without regard
        ''' to letter case, and whose port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL counts as non-local and is never parsed, which keeps the constructor
            ' and Url setter from throwing on Nothing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New System.Uri throws UriFormatException for relative or malformed text, so a bad
            ' URL makes the calling constructor or Url setter throw instead of getting False.
            Dim wsUri As System.Uri = New System.Uri(url)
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ProcessTagRequest
        
        ''' <summary>
        ''' Request body for processTag. Reference members left as Nothing are simply omitted from
        ''' the XML, because the serializer skips null members that are not marked nullable.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        ''' <summary>
        ''' Not created automatically. A new VersionId supplies service "ship" version 17.0.0, but
        ''' leaving this Nothing omits the Version element entirely.
        ''' </summary>
        Private versionField As VersionId
        
        Private requestedShipmentField As RequestedShipment
        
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
        Public Property RequestedShipment() As RequestedShipment
            Get
                Return Me.requestedShipmentField
            End Get
            Set
                Me.requestedShipmentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class WebAuthenticationDetail
        
        ''' <summary>
        ''' The parent and user credentials are independent key/password objects; either may be
        ''' Nothing, in which case its element is left out.
        ''' </summary>
        Private parentCredentialField As WebAuthenticationCredential
        
        Private userCredentialField As WebAuthenticationCredential
        
        '''<remarks/>
        Public Property ParentCredential() As WebAuthenticationCredential
            Get
                Return Me.parentCredentialField
            End Get
            Set
                Me.parentCredentialField = value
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
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WebAuthenticationCredential
        
        ''' <summary>
        ''' Key and Password are plain strings written as ordinary text elements of the request
        ''' body, with no encoding applied in this class.
        ''' </summary>
        Private keyField As String
        
        Private passwordField As String
        
        '''<remarks/>
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ValidateShipmentRequest
        
        ''' <summary>
        ''' Same five members as ProcessTagRequest but a distinct type, so an instance of one cannot
        ''' be passed to the other operation without copying.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private requestedShipmentField As RequestedShipment
        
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
        Public Property RequestedShipment() As RequestedShipment
            Get
                Return Me.requestedShipmentField
            End Get
            Set
                Me.requestedShipmentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ClientDetail
        
        ''' <summary>
        ''' Account and meter numbers are held as strings, so leading zeros are kept exactly as
        ''' given and no numeric check is made here.
        ''' </summary>
        Private accountNumberField As String
        
        Private meterNumberField As String
        
        Private integratorIdField As String
        
        ''' <summary>
        ''' ClientDetail and TransactionDetail each carry their own Localization member of the same
        ''' class; they are set independently.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class Localization
        
        ''' <summary>
        ''' Language and locale codes are free strings; nothing in this class checks their format,
        ''' and a Nothing code is omitted from the XML.
        ''' </summary>
        Private languageCodeField As String
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class TransactionDetail
        
        ''' <summary>
        ''' Free-form string chosen by the caller; no format or length is enforced here.
        ''' </summary>
        Private customerTransactionIdField As String
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class VersionId
        
        Private serviceIdField As String
        
        ''' <summary>
        ''' Major, Intermediate and Minor are Integer value types without Specified flags, so they
        ''' are written whenever a VersionId is sent, as 0 if never changed.
        ''' </summary>
        Private majorField As Integer
        
        Private intermediateField As Integer
        
        Private minorField As Integer
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' These defaults give service "ship" version 17.0.0, matching the v17 namespace in
            ' this file's serialization attributes. Changing them without the namespace would make
            ' the two disagree.
            Me.serviceIdField = "ship"
            Me.majorField = 17
            Me.intermediateField = 0
            Me.minorField = 0
        End Sub
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class RequestedShipment
        
        ''' <summary>
        ''' ShipTimestamp is a Date value type with no Specified flag, so it is written even when
        ''' never set, carrying the Date default value.
        ''' </summary>
        Private shipTimestampField As Date
        
        Private dropoffTypeField As DropoffType
        
        Private serviceTypeField As ServiceType
        
        Private packagingTypeField As PackagingType
        
        Private manifestDetailField As ShipmentManifestDetail
        
        ''' <summary>
        ''' A Weight instance writes both units and value; leaving TotalWeight Nothing omits the
        ''' element instead.
        ''' </summary>
        Private totalWeightField As Weight
        
        Private totalInsuredValueField As Money
        
        Private preferredCurrencyField As String
        
        ''' <summary>
        ''' Shipper, Recipient and SoldTo share the Party type, so one filled Party can be reused
        ''' for more than one role.
        ''' </summary>
        Private shipperField As Party
        
        Private recipientField As Party
        
        Private recipientLocationNumberField As String
        
        Private originField As ContactAndAddress
        
        Private soldToField As Party
        
        Private shippingChargesPaymentField As Payment
        
        Private specialServicesRequestedField As ShipmentSpecialServicesRequested
        
        Private expressFreightDetailField As ExpressFreightDetail
        
        Private freightShipmentDetailField As FreightShipmentDetail
        
        Private deliveryInstructionsField As String
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        Private customsClearanceDetailField As CustomsClearanceDetail
        
        Private pickupDetailField As PickupDetail
        
        Private smartPostDetailField As SmartPostShipmentDetail
        
        ''' <summary>
        ''' Ignored by the serializer unless BlockInsightVisibilitySpecified is True, so setting
        ''' only this value changes nothing in the XML.
        ''' </summary>
        Private blockInsightVisibilityField As Boolean
        
        ''' <summary>
        ''' Backing field for the Specified companion. The serializer reads the XSpecified naming
        ''' pattern to decide whether BlockInsightVisibility appears at all.
        ''' </summary>
        Private blockInsightVisibilityFieldSpecified As Boolean
        
        Private labelSpecificationField As LabelSpecification
        
        Private shippingDocumentSpecificationField As ShippingDocumentSpecification
        
        ''' <summary>
        ''' Written as repeated RateRequestTypes elements directly inside RequestedShipment, with no
        ''' wrapper element. Nothing or an empty array writes none.
        ''' </summary>
        Private rateRequestTypesField() As RateRequestType
        
        Private edtRequestTypeField As EdtRequestType
        
        ''' <summary>
        ''' Same Specified pattern as above: EdtRequestType is written only while this flag is True.
        ''' </summary>
        Private edtRequestTypeFieldSpecified As Boolean
        
        Private masterTrackingIdField As TrackingId
        
        ''' <summary>
        ''' Held as a String but written under the schema type nonNegativeInteger, e.g. "2". A
        ''' String is not limited to the Integer range.
        ''' </summary>
        Private packageCountField As String
        
        ''' <summary>
        ''' Written as one ConfigurationData wrapper element with a
        ''' DangerousGoodsPackageConfigurations child per array item. IsNullable False means Nothing
        ''' entries produce no child.
        ''' </summary>
        Private configurationDataField() As DangerousGoodsDetail
        
        ''' <summary>
        ''' Unlike ConfigurationData, these items repeat directly as RequestedPackageLineItems
        ''' elements with no wrapper, the same as RateRequestTypes.
        ''' </summary>
        Private requestedPackageLineItemsField() As RequestedPackageLineItem
        
        '''<remarks/>
        Public Property ShipTimestamp() As Date
            Get
                Return Me.shipTimestampField
            End Get
            Set
                Me.shipTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DropoffType() As DropoffType
            Get
                Return Me.dropoffTypeField
            End Get
            Set
                Me.dropoffTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ManifestDetail() As ShipmentManifestDetail
            Get
                Return Me.manifestDetailField
            End Get
            Set
                Me.manifestDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set
                Me.totalWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalInsuredValue() As Money
            Get
                Return Me.totalInsuredValueField
            End Get
            Set
                Me.totalInsuredValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PreferredCurrency() As String
            Get
                Return Me.preferredCurrencyField
            End Get
            Set
                Me.preferredCurrencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Shipper() As Party
            Get
                Return Me.shipperField
            End Get
            Set
                Me.shipperField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecipientLocationNumber() As String
            Get
                Return Me.recipientLocationNumberField
            End Get
            Set
                Me.recipientLocationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Origin() As ContactAndAddress
            Get
                Return Me.originField
            End Get
            Set
                Me.originField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SoldTo() As Party
            Get
                Return Me.soldToField
            End Get
            Set
                Me.soldToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingChargesPayment() As Payment
            Get
                Return Me.shippingChargesPaymentField
            End Get
            Set
                Me.shippingChargesPaymentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialServicesRequested() As ShipmentSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExpressFreightDetail() As ExpressFreightDetail
            Get
                Return Me.expressFreightDetailField
            End Get
            Set
                Me.expressFreightDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightShipmentDetail() As FreightShipmentDetail
            Get
                Return Me.freightShipmentDetailField
            End Get
            Set
                Me.freightShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryInstructions() As String
            Get
                Return Me.deliveryInstructionsField
            End Get
            Set
                Me.deliveryInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableHandlingChargeDetail() As VariableHandlingChargeDetail
            Get
                Return Me.variableHandlingChargeDetailField
            End Get
            Set
                Me.variableHandlingChargeDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomsClearanceDetail() As CustomsClearanceDetail
            Get
                Return Me.customsClearanceDetailField
            End Get
            Set
                Me.customsClearanceDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PickupDetail() As PickupDetail
            Get
                Return Me.pickupDetailField
            End Get
            Set
                Me.pickupDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SmartPostDetail() As SmartPostShipmentDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set
                Me.smartPostDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BlockInsightVisibility() As Boolean
            Get
                Return Me.blockInsightVisibilityField
            End Get
            Set
                Me.blockInsightVisibilityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BlockInsightVisibilitySpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself; it serves only as the presence
                ' switch for BlockInsightVisibility.
                Return Me.blockInsightVisibilityFieldSpecified
            End Get
            Set
                Me.blockInsightVisibilityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelSpecification() As LabelSpecification
            Get
                Return Me.labelSpecificationField
            End Get
            Set
                Me.labelSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingDocumentSpecification() As ShippingDocumentSpecification
            Get
                Return Me.shippingDocumentSpecificationField
            End Get
            Set
                Me.shippingDocumentSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RateRequestTypes")>  _
        Public Property RateRequestTypes() As RateRequestType()
            Get
                Return Me.rateRequestTypesField
            End Get
            Set
                Me.rateRequestTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EdtRequestType() As EdtRequestType
            Get
                Return Me.edtRequestTypeField
            End Get
            Set
                Me.edtRequestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EdtRequestTypeSpecified() As Boolean
            Get
                ' Same role for EdtRequestType: False, the default, leaves that element out
                ' whatever its value.
                Return Me.edtRequestTypeFieldSpecified
            End Get
            Set
                Me.edtRequestTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MasterTrackingId() As TrackingId
            Get
                Return Me.masterTrackingIdField
            End Get
            Set
                Me.masterTrackingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set
                Me.packageCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("DangerousGoodsPackageConfigurations", IsNullable:=false)>  _
        Public Property ConfigurationData() As DangerousGoodsDetail()
            Get
                Return Me.configurationDataField
            End Get
            Set
                Me.configurationDataField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RequestedPackageLineItems")>  _
        Public Property RequestedPackageLineItems() As RequestedPackageLineItem()
            Get
                Return Me.requestedPackageLineItemsField
            End Get
            Set
                Me.requestedPackageLineItemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class ShipmentManifestDetail
        
        Private manifestReferenceTypeField As CustomerReferenceType
        
        ''' <summary>
        ''' ManifestReferenceTypeSpecified must be True for the reference type to be written.
        ''' Otherwise a non-Nothing ManifestDetail is sent as an empty element.
        ''' </summary>
        Private manifestReferenceTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property ManifestReferenceType() As CustomerReferenceType
            Get
                Return Me.manifestReferenceTypeField
            End Get
            Set
                Me.manifestReferenceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ManifestReferenceTypeSpecified() As Boolean
            Get
                ' Excluded from the XML by XmlIgnore and read by the serializer only to decide
                ' whether ManifestReferenceType is emitted.
                Return Me.manifestReferenceTypeFieldSpecified
            End Get
            Set
                Me.manifestReferenceTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Partial Public Class Weight
        
        Private unitsField As WeightUnits
        
        ''' <summary>
        ''' Decimal value type with no Specified flag, so it is written whenever a Weight is sent,
        ''' as 0 if never set; a value of 12.5 is written as 12.5.
        ''' </summary>
        Private valueField As Decimal
        
        '''<remarks/>
        Public Property Units() As WeightUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
End Namespace
