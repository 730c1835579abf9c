' Calls a remote SOAP shipping service and defines the XML-mapped types its messages carry.
' ShipService exposes five document-literal operations. Each one either blocks through Invoke or
' starts with InvokeAsync and reports back through its own Completed event, and CancelAsync stops
' a pending call by the user state object it was started with. The endpoint comes from application
' settings. Url and UseDefaultCredentials share one private flag, so default credentials switched
' on for a localhost endpoint are dropped when the address moves elsewhere, unless a caller set
' them. The other classes and enums are plain holders whose attributes steer XmlSerializer, with
' paired Specified flags deciding which optional value-type elements get written.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System

Namespace ShipService_v12
    
    ''' <summary>
    ''' Every operation below sends its SOAPAction and its body elements in this same binding
    ''' namespace, so a change here has to be matched in each SoapDocumentMethod and XmlElement
    ''' attribute, or requests and replies stop sharing one namespace. DebuggerStepThrough makes the
    ''' debugger step over these members rather than into them, so put breakpoints inside a method
    ''' when tracing a call.
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="ShipServiceSoapBinding", [Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ShipService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached callback handed to InvokeAsync for processTag. It stays Nothing until the first
        ''' asynchronous call; after that, the same delegate to OnprocessTagOperationCompleted is
        ''' reused for every later call on this instance instead of being built again.
        ''' </summary>
        Private processTagOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for processShipment. processShipmentAsync builds it on first
        ''' use, and all later asynchronous calls on this client share it.
        ''' </summary>
        Private processShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for deleteTag completions. It is created once in deleteTagAsync and routes each
        ''' finished call to OndeleteTagOperationCompleted.
        ''' </summary>
        Private deleteTagOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for deleteShipment completions, built on the first deleteShipmentAsync call and
        ''' kept for the lifetime of the client.
        ''' </summary>
        Private deleteShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for validateShipment completions, following the same build-once pattern as the
        ''' other four operation callbacks.
        ''' </summary>
        Private validateShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the current UseDefaultCredentials value belongs to a caller. It is False
        ''' only after the constructor turned default credentials on for a localhost endpoint, and
        ''' only in that state may the Url setter turn them off again. Any write through the
        ''' UseDefaultCredentials property sets it True, and so does a constructor that starts on a
        ''' non-local endpoint. After that, Url changes never touch credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from application settings, then decides who owns the credentials
        ''' flag. A settings value that is not an absolute URI makes the System.Uri constructor
        ''' inside IsLocalFileSystemWebService throw, so construction fails instead of producing a
        ''' client with an unusable address.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter. At this point the only thing that setter can
            ' do to credentials is switch them off, and nothing has switched them on yet.
            Me.Url = My.MySettings.Default.FedExWeb_ShipService_v12_ShipService
            ' A localhost host with port 8080 counts as local here. The same host on port 80, or
            ' any other host name, does not.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowed property, which also marks the flag as caller-set. The
                ' next line has to run after this one to clear that mark; otherwise the Url setter
                ' could never drop these credentials when the address later moves away from
                ' localhost.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local start hands ownership to callers at once. Later Url changes then
                ' leave UseDefaultCredentials as it is, even when the address moves to or from a
                ' localhost address.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, not Overrides. Code that holds this client as SoapHttpClientProtocol
        ''' or another base type reaches the base Url directly and skips the credential handling
        ''' below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three parts have to hold: the old address is local, the constructor still
                ' owns the credentials flag, and the new address is not local. For example, moving
                ' from localhost port 8080 to a named remote host turns default credentials off,
                ' while moving to localhost port 9000 keeps them. Once a caller has set
                ' UseDefaultCredentials, this test fails and nothing changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the ownership flag stays False. Going
                    ' through Me.UseDefaultCredentials would mark the value as caller-set and
                    ' change later behaviour.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the test, because the test reads the previous address from
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed like Url, so only writes made through this class's own type reach the setter
        ''' below and claim ownership of the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any write counts as a caller choice that later Url changes have to respect,
                ' whether it sets False, True or the same value again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only for calls made through processTagAsync, once the reply or failure arrives;
        ''' the blocking processTag never raises it. Handlers receive the base class's results
        ''' array, error, cancelled flag and the user state that was passed to the asynchronous
        ''' call.
        ''' </summary>
        Public Event processTagCompleted As processTagCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for processShipmentAsync. It fires once per finished asynchronous call,
        ''' and when the call failed the error slot is filled instead of a reply.
        ''' </summary>
        Public Event processShipmentCompleted As processShipmentCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for deleteTagAsync. OndeleteTagOperationCompleted raises it only when
        ''' at least one handler is attached at completion time.
        ''' </summary>
        Public Event deleteTagCompleted As deleteTagCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for deleteShipmentAsync. The user state in its arguments is what tells
        ''' concurrent calls apart.
        ''' </summary>
        Public Event deleteShipmentCompleted As deleteShipmentCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for validateShipmentAsync. It reports the same ShipmentReply shape that
        ''' the two delete operations return.
        ''' </summary>
        Public Event validateShipmentCompleted As validateShipmentCompletedEventHandler
        
        ''' <summary>
        ''' Document-literal with Bare parameters means the request object itself becomes the only
        ''' child of the SOAP body, as an element named ProcessTagRequest in the binding namespace.
        ''' The reply is read from a ProcessTagReply element, and the first attribute argument is
        ''' sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/processTag", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processTag(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ProcessTagRequest As ProcessTagRequest) As <System.Xml.Serialization.XmlElementAttribute("ProcessTagReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ProcessTagReply
            ' Blocks until the HTTP exchange ends, with the base class serializing the request
            ' through XmlSerializer. A SOAP fault from the service comes back as a SoapException
            ' and a transport failure as a WebException, so callers handle those rather than
            ' receiving a reply object.
            Dim results() As Object = Me.Invoke("processTag", New Object() {ProcessTagRequest})
            ' With a single bare return value, the results array holds one entry, the deserialized
            ' reply, which is cast back to its declared type here.
            Return CType(results(0),ProcessTagReply)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no user state. Every call started this way shares the Nothing
        ''' state, so CancelAsync cannot single one of them out.
        ''' </summary>
        Public Overloads Sub processTagAsync(ByVal ProcessTagRequest As ProcessTagRequest)
            Me.processTagAsync(ProcessTagRequest, Nothing)
        End Sub
        
        Public Overloads Sub processTagAsync(ByVal ProcessTagRequest As ProcessTagRequest, ByVal userState As Object)
            ' Builds the callback delegate on first use only, and later calls reuse the cached
            ' one.
            If (Me.processTagOperationCompleted Is Nothing) Then
                Me.processTagOperationCompleted = AddressOf Me.OnprocessTagOperationCompleted
            End If
            ' Returns at once. The base class runs the exchange and later invokes the callback
            ' with an InvokeCompletedEventArgs, passing userState through unchanged.
            Me.InvokeAsync("processTag", New Object() {ProcessTagRequest}, Me.processTagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished call as Object because SendOrPostCallback has that signature, then
        ''' repackages it for processTagCompleted.
        ''' </summary>
        Private Sub OnprocessTagOperationCompleted(ByVal arg As Object)
            ' processTagCompletedEvent is the backing delegate field that Visual Basic creates for
            ' the event. When it is Nothing, no handler is attached and the result, including any
            ' error, is dropped without being thrown anywhere.
            If (Not (Me.processTagCompletedEvent) Is Nothing) Then
                ' The object is the InvokeCompletedEventArgs that the base class built for this
                ' call, so the cast recovers its results, error, cancel flag and state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied one to one into the
                ' operation-specific arguments, so handlers see exactly what the base class
                ' reported.
                RaiseEvent processTagCompleted(Me, New processTagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same document-literal, bare shape as processTag: the body carries a
        ''' ProcessShipmentRequest element and the answer is a ProcessShipmentReply element.
        ''' processTag and processShipment are the two operations here with their own reply types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/processShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ProcessShipmentRequest As ProcessShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ProcessShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ProcessShipmentReply
            ' Blocking send. The request object is serialized as it stands, so any optional
            ' value-type field whose Specified flag is False is left out of the message even if it
            ' was assigned.
            Dim results() As Object = Me.Invoke("processShipment", New Object() {ProcessShipmentRequest})
            Return CType(results(0),ProcessShipmentReply)
        End Function
        
        ''' <summary>
        ''' Starts processShipment without a user state by forwarding Nothing to the two-argument
        ''' overload.
        ''' </summary>
        Public Overloads Sub processShipmentAsync(ByVal ProcessShipmentRequest As ProcessShipmentRequest)
            Me.processShipmentAsync(ProcessShipmentRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Pass a distinct userState for each pending call that may need to be cancelled or told
        ''' apart in the completion handler, since both rely on that object.
        ''' </summary>
        Public Overloads Sub processShipmentAsync(ByVal ProcessShipmentRequest As ProcessShipmentRequest, ByVal userState As Object)
            If (Me.processShipmentOperationCompleted Is Nothing) Then
                Me.processShipmentOperationCompleted = AddressOf Me.OnprocessShipmentOperationCompleted
            End If
            ' Queues the call on the base class and returns. The reply is only visible through
            ' processShipmentCompleted.
            Me.InvokeAsync("processShipment", New Object() {ProcessShipmentRequest}, Me.processShipmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay for processShipment, following the same path as the processTag relay.
        ''' </summary>
        Private Sub OnprocessShipmentOperationCompleted(ByVal arg As Object)
            ' The handler check happens at completion time, so a handler attached after
            ' processShipmentAsync returns but before the reply arrives still receives it, while
            ' one attached later misses it.
            If (Not (Me.processShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply reaches handlers only through these arguments; nothing stores it on
                ' the client.
                RaiseEvent processShipmentCompleted(Me, New processShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' deleteTag returns the ShipmentReply element and type it shares with deleteShipment and
        ''' validateShipment, so one reply-handling routine can serve all three.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/deleteTag", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteTag(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal DeleteTagRequest As DeleteTagRequest) As <System.Xml.Serialization.XmlElementAttribute("ShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ShipmentReply
            ' Sends the DeleteTagRequest as the bare body element and waits for the ShipmentReply.
            Dim results() As Object = Me.Invoke("deleteTag", New Object() {DeleteTagRequest})
            ' Cast to ShipmentReply, the common reply type of the three operations that return it.
            Return CType(results(0),ShipmentReply)
        End Function
        
        Public Overloads Sub deleteTagAsync(ByVal DeleteTagRequest As DeleteTagRequest)
            ' No-state overload. It delegates so that the callback setup lives in one place.
            Me.deleteTagAsync(DeleteTagRequest, Nothing)
        End Sub
        
        Public Overloads Sub deleteTagAsync(ByVal DeleteTagRequest As DeleteTagRequest, ByVal userState As Object)
            ' Build-once check for the deleteTag callback, the same as in the other async methods.
            If (Me.deleteTagOperationCompleted Is Nothing) Then
                Me.deleteTagOperationCompleted = AddressOf Me.OndeleteTagOperationCompleted
            End If
            ' The operation name passed here has to match the deleteTag method above, because the
            ' base class looks up that method's SOAP attributes by this name.
            Me.InvokeAsync("deleteTag", New Object() {DeleteTagRequest}, Me.deleteTagOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteTagOperationCompleted(ByVal arg As Object)
            ' The result is silently discarded when no deleteTagCompleted handler exists.
            If (Not (Me.deleteTagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base arguments into deleteTagCompletedEventArgs for the typed event.
                RaiseEvent deleteTagCompleted(Me, New deleteTagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' deleteShipment uses the same ShipmentReply element name as deleteTag; only the
        ''' SOAPAction and the request element DeleteShipmentRequest differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/deleteShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal DeleteShipmentRequest As DeleteShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ShipmentReply
            ' Blocking call, named deleteShipment so that the base class finds the attributes on
            ' this method.
            Dim results() As Object = Me.Invoke("deleteShipment", New Object() {DeleteShipmentRequest})
            ' Returns the shared ShipmentReply type.
            Return CType(results(0),ShipmentReply)
        End Function
        
        Public Overloads Sub deleteShipmentAsync(ByVal DeleteShipmentRequest As DeleteShipmentRequest)
            ' Forwards with a Nothing user state.
            Me.deleteShipmentAsync(DeleteShipmentRequest, Nothing)
        End Sub
        
        Public Overloads Sub deleteShipmentAsync(ByVal DeleteShipmentRequest As DeleteShipmentRequest, ByVal userState As Object)
            ' Lazily creates the deleteShipment callback.
            If (Me.deleteShipmentOperationCompleted Is Nothing) Then
                Me.deleteShipmentOperationCompleted = AddressOf Me.OndeleteShipmentOperationCompleted
            End If
            ' The request array holds exactly one object because the operation is bare with a
            ' single parameter.
            Me.InvokeAsync("deleteShipment", New Object() {DeleteShipmentRequest}, Me.deleteShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteShipmentOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing listens; no exception escapes here even if the call
            ' failed.
            If (Not (Me.deleteShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed arguments for deleteShipmentCompleted, carrying the same four values as
                ' the base arguments.
                RaiseEvent deleteShipmentCompleted(Me, New deleteShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' validateShipment sends a ValidateShipmentRequest and receives a ShipmentReply, the same
        ''' reply shape as the delete operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/validateShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function validateShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ValidateShipmentRequest As ValidateShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ShipmentReply
            ' Blocking validation call; faults surface as exceptions exactly as in the other
            ' operations.
            Dim results() As Object = Me.Invoke("validateShipment", New Object() {ValidateShipmentRequest})
            ' Cast to ShipmentReply.
            Return CType(results(0),ShipmentReply)
        End Function
        
        Public Overloads Sub validateShipmentAsync(ByVal ValidateShipmentRequest As ValidateShipmentRequest)
            ' No-state overload for validateShipmentAsync.
            Me.validateShipmentAsync(ValidateShipmentRequest, Nothing)
        End Sub
        
        Public Overloads Sub validateShipmentAsync(ByVal ValidateShipmentRequest As ValidateShipmentRequest, ByVal userState As Object)
            ' Build-once check for the validateShipment callback.
            If (Me.validateShipmentOperationCompleted Is Nothing) Then
                Me.validateShipmentOperationCompleted = AddressOf Me.OnvalidateShipmentOperationCompleted
            End If
            ' Starts the validation asynchronously under the name validateShipment, which matches
            ' the blocking method's attributes.
            Me.InvokeAsync("validateShipment", New Object() {ValidateShipmentRequest}, Me.validateShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalidateShipmentOperationCompleted(ByVal arg As Object)
            ' Raises nothing when validateShipmentCompleted has no handlers.
            If (Not (Me.validateShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the finished validation to handlers as validateShipmentCompletedEventArgs.
                RaiseEvent validateShipmentCompleted(Me, New validateShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call whose user state equals userState, and the
        ''' matching Completed event then reports Cancelled. Calls started without a user state all
        ''' share Nothing and cannot be singled out this way.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local endpoint. It returns True only when the
        ''' host is localhost, compared without regard to case, and the port is 1024 or higher. For
        ''' example, localhost with port 8080 gives True; localhost with no port uses the scheme
        ''' default, 80 for http, and gives False; the loopback address written as digits gives
        ''' False because only the host text is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False without parsing, which lets the Url setter test an address
            ' that was never set.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Parsing needs an absolute URI. Relative or malformed text makes the constructor
            ' throw UriFormatException, which escapes to the constructor or to the Url setter that
            ' asked.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions are needed. An explicit port below 1024 on localhost is treated as
            ' non-local, just like a remote host on a high port.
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
    Public Class CustomLabelDetail

        ''' <summary>
        ''' Describes a custom label layout as five independent lists of entries placed on the
        ''' label. CoordinateUnits names the unit for every CustomLabelPosition in those entries.
        ''' Left unset, its field holds MILS, the first enum member, but nothing is written unless
        ''' CoordinateUnitsSpecified is True.
        ''' </summary>
        Private coordinateUnitsField As CustomLabelCoordinateUnits

        ''' <summary>
        ''' XmlSerializer convention: a Boolean property named after another property plus Specified
        ''' decides whether that element is written, and on reading the serializer sets it True when
        ''' the element is present. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        Private coordinateUnitsFieldSpecified As Boolean

        ''' <summary>
        ''' Each list serializes as repeated sibling elements with no wrapper element around them. A
        ''' Nothing array writes no elements, and neither does an empty one.
        ''' </summary>
        Private textEntriesField() As CustomLabelTextEntry

        Private graphicEntriesField() As CustomLabelGraphicEntry

        Private boxEntriesField() As CustomLabelBoxEntry

        Private textBoxEntriesField() As CustomLabelTextBoxEntry

        ''' <summary>
        ''' Barcode entries carry their own bar sizes and symbology, so their XML is larger than
        ''' that of the text and box entries.
        ''' </summary>
        Private barcodeEntriesField() As CustomLabelBarcodeEntry

        '''<remarks/>
        Public Property CoordinateUnits() As CustomLabelCoordinateUnits
            Get
                Return Me.coordinateUnitsField
            End Get
            Set(ByVal value As CustomLabelCoordinateUnits)
                Me.coordinateUnitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property CoordinateUnitsSpecified() As Boolean
            Get
                ' Returns only the presence flag. CoordinateUnits keeps its value either way, so a
                ' unit set without this flag is left out of the request with no warning.
                Return Me.coordinateUnitsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.coordinateUnitsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TextEntries")> _
        Public Property TextEntries() As CustomLabelTextEntry()
            Get
                Return Me.textEntriesField
            End Get
            Set(ByVal value As CustomLabelTextEntry())
                Me.textEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GraphicEntries")> _
        Public Property GraphicEntries() As CustomLabelGraphicEntry()
            Get
                Return Me.graphicEntriesField
            End Get
            Set(ByVal value As CustomLabelGraphicEntry())
                Me.graphicEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BoxEntries")> _
        Public Property BoxEntries() As CustomLabelBoxEntry()
            Get
                Return Me.boxEntriesField
            End Get
            Set(ByVal value As CustomLabelBoxEntry())
                Me.boxEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TextBoxEntries")> _
        Public Property TextBoxEntries() As CustomLabelTextBoxEntry()
            Get
                Return Me.textBoxEntriesField
            End Get
            Set(ByVal value As CustomLabelTextBoxEntry())
                Me.textBoxEntriesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("BarcodeEntries")> _
        Public Property BarcodeEntries() As CustomLabelBarcodeEntry()
            Get
                Return Me.barcodeEntriesField
            End Get
            Set(ByVal value As CustomLabelBarcodeEntry())
                Me.barcodeEntriesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelTextEntry

        ''' <summary>
        ''' One line of text placed at Position. Format and DataFields are sent as plain text with
        ''' no checks here. The font can be given through ThermalFontId or through FontName with
        ''' FontSize, and this class does not require or forbid either combination.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private formatField As String

        ''' <summary>
        ''' Serialized as repeated DataFields elements in array order, and that order is kept in the
        ''' XML.
        ''' </summary>
        Private dataFieldsField() As String

        Private thermalFontIdField As String

        Private fontNameField As String

        ''' <summary>
        ''' Held as text because the schema type positiveInteger is unbounded. The value has to be
        ''' digits for 1 or more, so 12 fits, while 0 or -3 break the schema even though the
        ''' property accepts them.
        ''' </summary>
        Private fontSizeField As String

        ''' <summary>
        ''' Enum with a Specified partner. Unset, it holds the first RotationType member but is left
        ''' out of the message.
        ''' </summary>
        Private rotationField As RotationType

        Private rotationFieldSpecified As Boolean

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value As String())
                Me.dataFieldsField = value
            End Set
        End Property

        ''' <summary>
        ''' ThermalFontId is a plain optional string; Nothing leaves the element out entirely.
        ''' </summary>
        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set(ByVal value As String)
                Me.thermalFontIdField = value
            End Set
        End Property

        ''' <summary>
        ''' FontName follows the same rule: a Nothing value writes no element.
        ''' </summary>
        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set(ByVal value As String)
                Me.fontNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set(ByVal value As String)
                Me.fontSizeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set(ByVal value As RotationType)
                Me.rotationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rotationFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelPosition

        ''' <summary>
        ''' A point on the custom label, in the units chosen by CustomLabelDetail.CoordinateUnits. X
        ''' is text typed nonNegativeInteger, so 0 and 250 fit but -1 does not. Y is an Integer with
        ''' no Specified partner and is therefore always written, as 0 when it was never set.
        ''' </summary>
        Private xField As String

        ''' <summary>
        ''' Because Y is always emitted, a position object created only to set X still sends Y as 0.
        ''' </summary>
        Private yField As Integer

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property X() As String
            Get
                Return Me.xField
            End Get
            Set(ByVal value As String)
                Me.xField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Y() As Integer
            Get
                Return Me.yField
            End Get
            Set(ByVal value As Integer)
                Me.yField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelGraphicEntry

        ''' <summary>
        ''' Places one graphic at Position. PrinterGraphicId and FileGraphicFullName are two
        ''' separate optional string sources, and this class does not stop both from being set at
        ''' once.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private printerGraphicIdField As String

        Private fileGraphicFullNameField As String

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property PrinterGraphicId() As String
            Get
                Return Me.printerGraphicIdField
            End Get
            Set(ByVal value As String)
                Me.printerGraphicIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FileGraphicFullName() As String
            Get
                Return Me.fileGraphicFullNameField
            End Get
            Set(ByVal value As String)
                Me.fileGraphicFullNameField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelBoxEntry

        ''' <summary>
        ''' A box drawn between two CustomLabelPosition corners. Each corner is a separate object,
        ''' and Nothing leaves that corner element out.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition

        Private bottomRightCornerField As CustomLabelPosition

        '''<remarks/>
        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.topLeftCornerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.bottomRightCornerField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelTextBoxEntry

        ''' <summary>
        ''' Combines box corners with text settings. Its text fields repeat those of
        ''' CustomLabelTextEntry with the same element names and schema types, so both entry kinds
        ''' produce matching text XML.
        ''' </summary>
        Private topLeftCornerField As CustomLabelPosition

        Private bottomRightCornerField As CustomLabelPosition

        ''' <summary>
        ''' Position is a third point besides the two corners, and all three are optional objects.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private formatField As String

        Private dataFieldsField() As String

        Private thermalFontIdField As String

        Private fontNameField As String

        ''' <summary>
        ''' Follows the same positiveInteger text rule as CustomLabelTextEntry.FontSize: digits for
        ''' 1 or more.
        ''' </summary>
        Private fontSizeField As String

        Private rotationField As RotationType

        ''' <summary>
        ''' Controls whether Rotation is written; False leaves the rotation out even when Rotation
        ''' was assigned.
        ''' </summary>
        Private rotationFieldSpecified As Boolean

        '''<remarks/>
        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.topLeftCornerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.bottomRightCornerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value As String())
                Me.dataFieldsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set(ByVal value As String)
                Me.thermalFontIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set(ByVal value As String)
                Me.fontNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set(ByVal value As String)
                Me.fontSizeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Rotation() As RotationType
            Get
                Return Me.rotationField
            End Get
            Set(ByVal value As RotationType)
                Me.rotationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RotationSpecified() As Boolean
            Get
                Return Me.rotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rotationFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomLabelBarcodeEntry

        ''' <summary>
        ''' One barcode at Position, built from Format and DataFields and drawn in BarcodeSymbology.
        ''' </summary>
        Private positionField As CustomLabelPosition

        Private formatField As String

        Private dataFieldsField() As String

        ''' <summary>
        ''' BarHeight and ThinBarWidth are Integers with Specified partners, so 0 is sent as a real
        ''' value only when the flag is True. With the flag False, no number is sent at all.
        ''' </summary>
        Private barHeightField As Integer

        Private barHeightFieldSpecified As Boolean

        Private thinBarWidthField As Integer

        Private thinBarWidthFieldSpecified As Boolean

        ''' <summary>
        ''' Has no Specified partner, so it is always written. Left unset, it sends CODABAR, the
        ''' first BarcodeSymbologyType member with value 0.
        ''' </summary>
        Private barcodeSymbologyField As BarcodeSymbologyType

        '''<remarks/>
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set(ByVal value As CustomLabelPosition)
                Me.positionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As String)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set(ByVal value As String())
                Me.dataFieldsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BarHeight() As Integer
            Get
                Return Me.barHeightField
            End Get
            Set(ByVal value As Integer)
                Me.barHeightField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property BarHeightSpecified() As Boolean
            Get
                Return Me.barHeightFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.barHeightFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property ThinBarWidth() As Integer
            Get
                Return Me.thinBarWidthField
            End Get
            Set(ByVal value As Integer)
                Me.thinBarWidthField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ThinBarWidthSpecified() As Boolean
            Get
                Return Me.thinBarWidthFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.thinBarWidthFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property BarcodeSymbology() As BarcodeSymbologyType
            Get
                Return Me.barcodeSymbologyField
            End Get
            Set(ByVal value As BarcodeSymbologyType)
                Me.barcodeSymbologyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ConfigurableLabelReferenceEntry

        ''' <summary>
        ''' One zone of configurable label reference content. ZoneNumber is positiveInteger text, so
        ''' 1 is the smallest value the schema accepts. Header, DataField and LiteralValue are plain
        ''' strings, each omitted from the XML when Nothing.
        ''' </summary>
        Private zoneNumberField As String

        Private headerField As String

        Private dataFieldField As String

        Private literalValueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>
        Public Property ZoneNumber() As String
            Get
                Return Me.zoneNumberField
            End Get
            Set(ByVal value As String)
                Me.zoneNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Header() As String
            Get
                Return Me.headerField
            End Get
            Set(ByVal value As String)
                Me.headerField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DataField() As String
            Get
                Return Me.dataFieldField
            End Get
            Set(ByVal value As String)
                Me.dataFieldField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LiteralValue() As String
            Get
                Return Me.literalValueField
            End Get
            Set(ByVal value As String)
                Me.literalValueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class RegulatoryLabelContentDetail

        ''' <summary>
        ''' Regulatory label request. Type is optional through TypeSpecified, and GenerationOptions
        ''' is a list of CustomerSpecifiedLabelGenerationOptionType values written as repeated
        ''' elements.
        ''' </summary>
        Private typeField As RegulatoryLabelType

        Private typeFieldSpecified As Boolean

        Private generationOptionsField() As CustomerSpecifiedLabelGenerationOptionType

        '''<remarks/>
        Public Property Type() As RegulatoryLabelType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As RegulatoryLabelType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GenerationOptions")>
        Public Property GenerationOptions() As CustomerSpecifiedLabelGenerationOptionType()
            Get
                Return Me.generationOptionsField
            End Get
            Set(ByVal value As CustomerSpecifiedLabelGenerationOptionType())
                Me.generationOptionsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class AdditionalLabelsDetail

        ''' <summary>
        ''' Type has no Specified partner, so it is always written, as the first
        ''' AdditionalLabelsType member when unset. Count is nonNegativeInteger text, so the schema
        ''' accepts 0 here, unlike the positiveInteger fields elsewhere in this file.
        ''' </summary>
        Private typeField As AdditionalLabelsType

        Private countField As String

        '''<remarks/>
        Public Property Type() As AdditionalLabelsType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As AdditionalLabelsType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set(ByVal value As String)
                Me.countField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentSpecification

        ''' <summary>
        ''' Lists the requested document types and carries one optional detail object per document
        ''' kind. Detail objects left as Nothing are omitted from the XML. Nothing in this class
        ''' checks that a requested type has its matching detail set, or the reverse.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType

        Private certificateOfOriginField As CertificateOfOriginDetail

        Private commercialInvoiceDetailField As CommercialInvoiceDetail

        ''' <summary>
        ''' Two arrays share the CustomDocumentDetail type and are told apart only by their element
        ''' names, CustomPackageDocumentDetail and CustomShipmentDocumentDetail.
        ''' </summary>
        Private customPackageDocumentDetailField() As CustomDocumentDetail

        Private customShipmentDocumentDetailField() As CustomDocumentDetail

        Private exportDeclarationDetailField As ExportDeclarationDetail

        Private generalAgencyAgreementDetailField As GeneralAgencyAgreementDetail

        Private naftaCertificateOfOriginDetailField As NaftaCertificateOfOriginDetail

        Private op900DetailField As Op900Detail

        Private dangerousGoodsShippersDeclarationDetailField As DangerousGoodsShippersDeclarationDetail

        Private freightAddressLabelDetailField As FreightAddressLabelDetail

        Private returnInstructionsDetailField As ReturnInstructionsDetail

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShippingDocumentTypes")>
        Public Property ShippingDocumentTypes() As RequestedShippingDocumentType()
            Get
                Return Me.shippingDocumentTypesField
            End Get
            Set(ByVal value As RequestedShippingDocumentType())
                Me.shippingDocumentTypesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CertificateOfOrigin() As CertificateOfOriginDetail
            Get
                Return Me.certificateOfOriginField
            End Get
            Set(ByVal value As CertificateOfOriginDetail)
                Me.certificateOfOriginField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CommercialInvoiceDetail() As CommercialInvoiceDetail
            Get
                Return Me.commercialInvoiceDetailField
            End Get
            Set(ByVal value As CommercialInvoiceDetail)
                Me.commercialInvoiceDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomPackageDocumentDetail")>
        Public Property CustomPackageDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customPackageDocumentDetailField
            End Get
            Set(ByVal value As CustomDocumentDetail())
                Me.customPackageDocumentDetailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomShipmentDocumentDetail")>
        Public Property CustomShipmentDocumentDetail() As CustomDocumentDetail()
            Get
                Return Me.customShipmentDocumentDetailField
            End Get
            Set(ByVal value As CustomDocumentDetail())
                Me.customShipmentDocumentDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ExportDeclarationDetail() As ExportDeclarationDetail
            Get
                Return Me.exportDeclarationDetailField
            End Get
            Set(ByVal value As ExportDeclarationDetail)
                Me.exportDeclarationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property GeneralAgencyAgreementDetail() As GeneralAgencyAgreementDetail
            Get
                Return Me.generalAgencyAgreementDetailField
            End Get
            Set(ByVal value As GeneralAgencyAgreementDetail)
                Me.generalAgencyAgreementDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property NaftaCertificateOfOriginDetail() As NaftaCertificateOfOriginDetail
            Get
                Return Me.naftaCertificateOfOriginDetailField
            End Get
            Set(ByVal value As NaftaCertificateOfOriginDetail)
                Me.naftaCertificateOfOriginDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Op900Detail() As Op900Detail
            Get
                Return Me.op900DetailField
            End Get
            Set(ByVal value As Op900Detail)
                Me.op900DetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DangerousGoodsShippersDeclarationDetail() As DangerousGoodsShippersDeclarationDetail
            Get
                Return Me.dangerousGoodsShippersDeclarationDetailField
            End Get
            Set(ByVal value As DangerousGoodsShippersDeclarationDetail)
                Me.dangerousGoodsShippersDeclarationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property FreightAddressLabelDetail() As FreightAddressLabelDetail
            Get
                Return Me.freightAddressLabelDetailField
            End Get
            Set(ByVal value As FreightAddressLabelDetail)
                Me.freightAddressLabelDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ReturnInstructionsDetail() As ReturnInstructionsDetail
            Get
                Return Me.returnInstructionsDetailField
            End Get
            Set(ByVal value As ReturnInstructionsDetail)
                Me.returnInstructionsDetailField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CertificateOfOriginDetail

        ''' <summary>
        ''' Certificate-of-origin settings: a document format plus optional customer image usages.
        ''' The format element is named DocumentFormat here, while CommercialInvoiceDetail names its
        ''' ShippingDocumentFormat element Format.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.documentFormatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShippingDocumentFormat

        ''' <summary>
        ''' Shared description of how a shipping document is produced. The certificate, invoice,
        ''' custom document, export declaration, agency agreement and NAFTA certificate classes in
        ''' this file all reuse it. Dispositions is a repeated element list.
        ''' </summary>
        Private dispositionsField() As ShippingDocumentDispositionDetail

        ''' <summary>
        ''' TopOfPageOffset is a LinearMeasure whose own Specified flags decide which of its parts
        ''' are sent.
        ''' </summary>
        Private topOfPageOffsetField As LinearMeasure

        ''' <summary>
        ''' ImageType and StockType are enums with Specified partners, so each is written only when
        ''' its flag is set.
        ''' </summary>
        Private imageTypeField As ShippingDocumentImageType

        Private imageTypeFieldSpecified As Boolean

        Private stockTypeField As ShippingDocumentStockType

        Private stockTypeFieldSpecified As Boolean

        ''' <summary>
        ''' A Boolean with a Specified partner has three outcomes. With the flag False nothing is
        ''' written; with the flag True, true or false is written from ProvideInstructions. Setting
        ''' ProvideInstructions to True alone sends nothing.
        ''' </summary>
        Private provideInstructionsField As Boolean

        Private provideInstructionsFieldSpecified As Boolean

        ''' <summary>
        ''' XmlArrayItem puts this list inside an OptionsRequested wrapper element with one Options
        ''' child per value, unlike the unwrapped lists elsewhere in this file.
        ''' </summary>
        Private optionsRequestedField() As DocumentFormatOptionType

        Private localizationField As Localization

        ''' <summary>
        ''' Free-text identifier sent as it stands; Nothing omits it.
        ''' </summary>
        Private customDocumentIdentifierField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Dispositions")>
        Public Property Dispositions() As ShippingDocumentDispositionDetail()
            Get
                Return Me.dispositionsField
            End Get
            Set(ByVal value As ShippingDocumentDispositionDetail())
                Me.dispositionsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TopOfPageOffset() As LinearMeasure
            Get
                Return Me.topOfPageOffsetField
            End Get
            Set(ByVal value As LinearMeasure)
                Me.topOfPageOffsetField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set(ByVal value As ShippingDocumentImageType)
                Me.imageTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.imageTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property StockType() As ShippingDocumentStockType
            Get
                Return Me.stockTypeField
            End Get
            Set(ByVal value As ShippingDocumentStockType)
                Me.stockTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property StockTypeSpecified() As Boolean
            Get
                Return Me.stockTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.stockTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProvideInstructions() As Boolean
            Get
                Return Me.provideInstructionsField
            End Get
            Set(ByVal value As Boolean)
                ' Assigning False here sends false only when ProvideInstructionsSpecified is True.
                ' Otherwise the XML is the same as if it had never been set.
                Me.provideInstructionsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ProvideInstructionsSpecified() As Boolean
            Get
                Return Me.provideInstructionsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.provideInstructionsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)>
        Public Property OptionsRequested() As DocumentFormatOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set(ByVal value As DocumentFormatOptionType())
                Me.optionsRequestedField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(ByVal value As Localization)
                Me.localizationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set(ByVal value As String)
                Me.customDocumentIdentifierField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class LinearMeasure

        ''' <summary>
        ''' A numeric length with its unit, each part optional. For example, Value 1.5 with
        ''' ValueSpecified True and UnitsSpecified False sends only the number. Setting Value
        ''' without its flag sends neither part, which leaves an empty element if the LinearMeasure
        ''' object itself is not Nothing.
        ''' </summary>
        Private valueField As Decimal

        Private valueFieldSpecified As Boolean

        ''' <summary>
        ''' Units holds CM, the first LinearUnits member, when never assigned, and only
        ''' UnitsSpecified decides whether it is sent.
        ''' </summary>
        Private unitsField As LinearUnits

        Private unitsFieldSpecified As Boolean

        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Decimal)
                Me.valueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.valueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As LinearUnits)
                Me.unitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.unitsFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomerImageUsage

        ''' <summary>
        ''' Pairs a usage type with an image slot. Both are enums with Specified flags, and they are
        ''' written only when those flags are set.
        ''' </summary>
        Private typeField As CustomerImageUsageType

        Private typeFieldSpecified As Boolean

        ''' <summary>
        ''' An unset Id holds IMAGE_1, the first ImageId member, and is omitted unless IdSpecified
        ''' is True.
        ''' </summary>
        Private idField As ImageId

        Private idFieldSpecified As Boolean

        '''<remarks/>
        Public Property Type() As CustomerImageUsageType
            Get
                Return Me.typeField
            End Get
            Set(ByVal value As CustomerImageUsageType)
                Me.typeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.typeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property Id() As ImageId
            Get
                Return Me.idField
            End Get
            Set(ByVal value As ImageId)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property IdSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.idFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CommercialInvoiceDetail

        ''' <summary>
        ''' Commercial invoice settings, shaped like CertificateOfOriginDetail except that the
        ''' format element is named Format.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CustomDocumentDetail

        ''' <summary>
        ''' Settings for one custom document, used by both custom document lists in
        ''' ShippingDocumentSpecification.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' Orientation and rotation are separate optional enums, each written only when its own
        ''' Specified flag is True.
        ''' </summary>
        Private labelPrintingOrientationField As LabelPrintingOrientationType

        Private labelPrintingOrientationFieldSpecified As Boolean

        Private labelRotationField As LabelRotationType

        Private labelRotationFieldSpecified As Boolean

        Private specificationIdField As String

        Private customDocumentIdentifierField As String

        ''' <summary>
        ''' DocTabContent and CustomContent are nested objects. CustomContent reuses
        ''' CustomLabelDetail, so the custom label layout rules above apply here too.
        ''' </summary>
        Private docTabContentField As DocTabContent

        Private customContentField As CustomLabelDetail


        ''' <summary>
        ''' Carries the document's ShippingDocumentFormat; Nothing omits the Format element.
        ''' </summary>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set(ByVal value As LabelPrintingOrientationType)
                Me.labelPrintingOrientationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set(ByVal value As LabelRotationType)
                Me.labelRotationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.labelRotationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SpecificationId() As String
            Get
                Return Me.specificationIdField
            End Get
            Set(ByVal value As String)
                Me.specificationIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set(ByVal value As String)
                Me.customDocumentIdentifierField = value
            End Set
        End Property

        '''<remarks/>
        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set(ByVal value As DocTabContent)
                Me.docTabContentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set(ByVal value As CustomLabelDetail)
                Me.customContentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ExportDeclarationDetail

        ''' <summary>
        ''' Export declaration settings, shaped like CertificateOfOriginDetail with a DocumentFormat
        ''' element and optional image usages.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property DocumentFormat() As ShippingDocumentFormat
            Get
                Return Me.documentFormatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.documentFormatField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class GeneralAgencyAgreementDetail

        ''' <summary>
        ''' Agency agreement settings consist only of a document format, so an instance whose Format
        ''' is Nothing serializes as an empty element.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class NaftaCertificateOfOriginDetail

        ''' <summary>
        ''' NAFTA certificate settings. BlanketPeriod, SignatureContact and Producers are nested
        ''' objects or lists. ImporterSpecification and ProducerSpecification are optional enums;
        ''' unset, they hold IMPORTER_OF_RECORD and AVAILABLE_UPON_REQUEST, their first members, and
        ''' are sent only when their Specified flags are set.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        Private blanketPeriodField As DateRange

        Private importerSpecificationField As NaftaImporterSpecificationType

        Private importerSpecificationFieldSpecified As Boolean

        Private signatureContactField As Contact

        Private producerSpecificationField As NaftaProducerSpecificationType

        Private producerSpecificationFieldSpecified As Boolean

        ''' <summary>
        ''' Written as repeated Producers elements, one per NaftaProducer, with no wrapper.
        ''' </summary>
        Private producersField() As NaftaProducer

        Private customerImageUsagesField() As CustomerImageUsage

        '''<remarks/>
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As ShippingDocumentFormat)
                Me.formatField = value
            End Set
        End Property

        '''<remarks/>
        Public Property BlanketPeriod() As DateRange
            Get
                Return Me.blanketPeriodField
            End Get
            Set(ByVal value As DateRange)
                Me.blanketPeriodField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ImporterSpecification() As NaftaImporterSpecificationType
            Get
                Return Me.importerSpecificationField
            End Get
            Set(ByVal value As NaftaImporterSpecificationType)
                Me.importerSpecificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ImporterSpecificationSpecified() As Boolean
            Get
                Return Me.importerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.importerSpecificationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SignatureContact() As Contact
            Get
                Return Me.signatureContactField
            End Get
            Set(ByVal value As Contact)
                Me.signatureContactField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ProducerSpecification() As NaftaProducerSpecificationType
            Get
                Return Me.producerSpecificationField
            End Get
            Set(ByVal value As NaftaProducerSpecificationType)
                Me.producerSpecificationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ProducerSpecificationSpecified() As Boolean
            Get
                Return Me.producerSpecificationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.producerSpecificationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Producers")>
        Public Property Producers() As NaftaProducer()
            Get
                Return Me.producersField
            End Get
            Set(ByVal value As NaftaProducer())
                Me.producersField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set(ByVal value As CustomerImageUsage())
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class NaftaProducer

        ''' <summary>
        ''' One producer entry: an Id string and the producing Party, each omitted when Nothing.
        ''' </summary>
        Private idField As String

        Private producerField As Party

        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Producer() As Party
            Get
                Return Me.producerField
            End Get
            Set(ByVal value As Party)
                Me.producerField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum B13AFilingOptionType
        
        ''' <summary>
        ''' Enums in this file are written to XML as the member name exactly as spelled, unless an
        ''' XmlEnum attribute gives other text, and are read back by that same text; text the enum
        ''' lacks makes deserialization fail. Numeric values start at 0 for the first member and
        ''' rise in declared order, so reordering members changes stored integers but not the XML.
        ''' </summary>
        FEDEX_TO_STAMP
        
        FILED_ELECTRONICALLY
        
        MANUALLY_ATTACHED
        
        NOT_REQUIRED
        
        SUMMARY_REPORTING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum BarcodeSymbologyType
        
        ''' <summary>
        ''' First member, value 0, so an unset BarcodeSymbology field holds CODABAR.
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum BinaryBarcodeType
        
        ''' <summary>
        ''' A single-member enum: its only value, 0, is also the default of any unset field of this
        ''' type.
        ''' </summary>
        COMMON_2D
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum BrokerType
        
        ''' <summary>
        ''' EXPORT is value 0 and IMPORT value 1; adding members at the end keeps those numbers.
        ''' </summary>
        EXPORT
        
        IMPORT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CarrierCodeType
        
        ''' <summary>
        ''' These codes are sent verbatim as their names; this code attaches no further meaning to
        ''' them.
        ''' </summary>
        FDXC
        
        FDXE
        
        FDXG
        
        FXCC
        
        FXFR
        
        FXSP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ChargeBasisLevelType
        
        ''' <summary>
        ''' CURRENT_PACKAGE is member 0 and is therefore the default.
        ''' </summary>
        CURRENT_PACKAGE
        
        SUM_OF_PACKAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ClearanceBrokerageType
        
        ''' <summary>
        ''' The two NON_RESIDENT_IMPORTER members are whole names of their own and are sent as such,
        ''' not as modifiers of their neighbours.
        ''' </summary>
        BROKER_INCLUSIVE
        
        BROKER_INCLUSIVE_NON_RESIDENT_IMPORTER
        
        BROKER_SELECT
        
        BROKER_SELECT_NON_RESIDENT_IMPORTER
        
        BROKER_UNASSIGNED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodAddTransportationChargeBasisType
        
        COD_SURCHARGE
        
        NET_CHARGE
        
        NET_FREIGHT
        
        TOTAL_CUSTOMER_CHARGE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodAdjustmentType
        
        ''' <summary>
        ''' NONE here is a plain identifier, while LabelRotationType escapes its NONE in brackets;
        ''' both serialize as the text NONE.
        ''' </summary>
        CHARGES_ADDED
        
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodCollectionType
        
        ''' <summary>
        ''' ANY is member 0, so an unset field of this type holds ANY.
        ''' </summary>
        ANY
        
        CASH
        
        COMPANY_CHECK
        
        GUARANTEED_FUNDS
        
        PERSONAL_CHECK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CodReturnReferenceIndicatorType
        
        INVOICE
        
        PO
        
        REFERENCE
        
        TRACKING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomDeliveryWindowType
        
        AFTER
        
        BEFORE
        
        BETWEEN
        
        ''' <summary>
        ''' The brackets escape the reserved word On, and the serialized text is still ON.
        ''' </summary>
        [ON]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomLabelCoordinateUnits
        
        ''' <summary>
        ''' MILS is member 0 and is thus the units value an unset CustomLabelDetail carries.
        ''' </summary>
        MILS
        
        PIXELS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomerImageUsageType
        
        ''' <summary>
        ''' LETTER_HEAD is member 0, the value an unset CustomerImageUsage.Type holds.
        ''' </summary>
        LETTER_HEAD
        
        SIGNATURE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomerReferenceType
        
        ''' <summary>
        ''' Ten reference kinds in alphabetical order, with BILL_OF_LADING as value 0.
        ''' </summary>
        BILL_OF_LADING
        
        CUSTOMER_REFERENCE
        
        DEPARTMENT_NUMBER
        
        ELECTRONIC_PRODUCT_CODE
        
        INTRACOUNTRY_REGULATORY_REFERENCE
        
        INVOICE_NUMBER
        
        P_O_NUMBER
        
        RMA_ASSOCIATION
        
        SHIPMENT_INTEGRITY
        
        STORE_NUMBER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomerSpecifiedLabelGenerationOptionType
        
        ''' <summary>
        ''' Used as a repeated list by RegulatoryLabelContentDetail.GenerationOptions, where each
        ''' chosen value becomes a separate element.
        ''' </summary>
        CONTENT_ON_SHIPPING_LABEL_ONLY
        
        CONTENT_ON_SHIPPING_LABEL_PREFERRED
        
        CONTENT_ON_SUPPLEMENTAL_LABEL_ONLY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomsDeclarationStatementType
        
        ''' <summary>
        ''' Only member, value 0.
        ''' </summary>
        NAFTA_LOW_VALUE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomsOptionType
        
        ''' <summary>
        ''' OTHER is one member among ten and sits in the middle, so it is not the default;
        ''' COURTESY_RETURN_LABEL is.
        ''' </summary>
        COURTESY_RETURN_LABEL
        
        EXHIBITION_TRADE_SHOW
        
        FAULTY_ITEM
        
        FOLLOWING_REPAIR
        
        FOR_REPAIR
        
        ITEM_FOR_LOAN
        
        OTHER
        
        REJECTED
        
        REPLACEMENT
        
        TRIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum CustomsRoleType
        
        ''' <summary>
        ''' EXPORTER is value 0 and PRODUCER value 3.
        ''' </summary>
        EXPORTER
        
        IMPORTER
        
        LEGAL_AGENT
        
        PRODUCER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DangerousGoodsAccessibilityType
        
        ''' <summary>
        ''' ACCESSIBLE is member 0.
        ''' </summary>
        ACCESSIBLE
        
        INACCESSIBLE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DangerousGoodsPackingOptionType
        
        OVERPACK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DayOfWeekType
        
        ''' <summary>
        ''' Members are in alphabetical order, not week order, so numeric comparison does not give
        ''' day order. FRI is 0 and WED is 6.
        ''' </summary>
        FRI
        
        MON
        
        SAT
        
        SUN
        
        THU
        
        TUE
        
        WED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DeletionControlType
        
        ''' <summary>
        ''' DELETE_ALL_PACKAGES is member 0, so an unset deletion control holds it, not LEGACY.
        ''' </summary>
        DELETE_ALL_PACKAGES
        
        DELETE_ENTIRE_CONSOLIDATION
        
        DELETE_ONE_PACKAGE
        
        LEGACY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DestinationControlStatementType
        
        DEPARTMENT_OF_COMMERCE
        
        DEPARTMENT_OF_STATE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DocTabContentType
        
        ''' <summary>
        ''' BARCODED is member 0. ZONE001 is sent as that exact text.
        ''' </summary>
        BARCODED
        
        CUSTOM
        
        MINIMUM
        
        STANDARD
        
        ZONE001
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DocTabZoneJustificationType
        
        ''' <summary>
        ''' LEFT and RIGHT also appear in LabelRotationType, but each enum keeps its own separate
        ''' values despite the shared names.
        ''' </summary>
        LEFT
        
        RIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DocumentFormatOptionType
        
        ''' <summary>
        ''' This member shares its name with one in EmailOptionType, but the two types are distinct
        ''' and need a cast to convert.
        ''' </summary>
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum DropoffType
        
        BUSINESS_SERVICE_CENTER
        
        DROP_BOX
        
        REGULAR_PICKUP
        
        REQUEST_COURIER
        
        ''' <summary>
        ''' The brackets here change nothing: the member is named STATION and serializes as STATION.
        ''' </summary>
        [STATION]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EMailNotificationAggregationType
        
        ''' <summary>
        ''' PER_PACKAGE is value 0.
        ''' </summary>
        PER_PACKAGE
        
        PER_SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EMailNotificationEventType
        
        ''' <summary>
        ''' The four event members are alphabetical, with ON_DELIVERY as 0.
        ''' </summary>
        ON_DELIVERY
        
        ON_EXCEPTION
        
        ON_SHIPMENT
        
        ON_TENDER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EMailNotificationFormatType
        
        ''' <summary>
        ''' HTML is member 0.
        ''' </summary>
        HTML
        
        TEXT
        
        WIRELESS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EMailNotificationRecipientType
        
        ''' <summary>
        ''' BROKER is member 0 and THIRD_PARTY member 4.
        ''' </summary>
        BROKER
        
        OTHER
        
        RECIPIENT
        
        SHIPPER
        
        THIRD_PARTY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EdtRequestType
        
        ''' <summary>
        ''' ALL is value 0 and NONE value 1, so an unset EdtRequestType holds ALL.
        ''' </summary>
        ALL
        
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EdtTaxType
        
        ''' <summary>
        ''' Fifteen members in alphabetical order. OTHER sits in the middle, not at the end, so it
        ''' is not the default.
        ''' </summary>
        ADDITIONAL_TAXES
        
        CONSULAR_INVOICE_FEE
        
        CUSTOMS_SURCHARGES
        
        DUTY
        
        EXCISE_TAX
        
        FOREIGN_EXCHANGE_TAX
        
        GENERAL_SALES_TAX
        
        IMPORT_LICENSE_FEE
        
        INTERNAL_ADDITIONAL_TAXES
        
        INTERNAL_SENSITIVE_PRODUCTS_TAX
        
        OTHER
        
        SENSITIVE_PRODUCTS_TAX
        
        STAMP_TAX
        
        STATISTICAL_TAX
        
        TRANSPORT_FACILITIES_TAX
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum EmailOptionType
        
        ''' <summary>
        ''' SUPPRESS_ACCESS_EMAILS is member 0.
        ''' </summary>
        SUPPRESS_ACCESS_EMAILS
        
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FedExLocationType
        
        ''' <summary>
        ''' Eight location kinds, all sent verbatim by name.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightBaseChargeCalculationType
        
        ''' <summary>
        ''' BEYOND is member 0.
        ''' </summary>
        BEYOND
        
        LINE_ITEMS
        
        UNIT_PRICING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightChargeBasisType
        
        ''' <summary>
        ''' CWT is member 0.
        ''' </summary>
        CWT
        
        FLAT
        
        MINIMUM
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightClassType
        
        ''' <summary>
        ''' Eighteen members sent verbatim, for example CLASS_077_5 as CLASS_077_5, with no XmlEnum
        ''' mapping. CLASS_050 is value 0 and CLASS_500 is value 17.
        ''' </summary>
        CLASS_050
        
        CLASS_055
        
        CLASS_060
        
        CLASS_065
        
        CLASS_070
        
        CLASS_077_5
        
        CLASS_085
        
        CLASS_092_5
        
        CLASS_100
        
        CLASS_110
        
        CLASS_125
        
        CLASS_150
        
        CLASS_175
        
        CLASS_200
        
        CLASS_250
        
        CLASS_300
        
        CLASS_400
        
        CLASS_500
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightCollectTermsType
        
        NON_RECOURSE_SHIPPER_SIGNED
        
        ''' <summary>
        ''' STANDARD is not a Visual Basic keyword, so these brackets change nothing, and the text
        ''' STANDARD is sent.
        ''' </summary>
        [STANDARD]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightGuaranteeType
        
        ''' <summary>
        ''' GUARANTEED_DATE is member 0.
        ''' </summary>
        GUARANTEED_DATE
        
        GUARANTEED_MORNING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightOnValueType
        
        ''' <summary>
        ''' CARRIER_RISK is member 0.
        ''' </summary>
        CARRIER_RISK
        
        OWN_RISK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightRateQuoteType
        
        ''' <summary>
        ''' AUTOMATED is member 0, so an unset quote type holds it.
        ''' </summary>
        AUTOMATED
        
        MANUAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum FreightShipmentRoleType
        
        ''' <summary>
        ''' CONSIGNEE is member 0.
        ''' </summary>
        CONSIGNEE
        
        SHIPPER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum GroundDeliveryEligibilityType
        
        ''' <summary>
        ''' ALTERNATE_DAY_SERVICE is member 0.
        ''' </summary>
        ALTERNATE_DAY_SERVICE
        
        CARTAGE_AGENT_DELIVERY
        
        SATURDAY_DELIVERY
        
        USPS_DELIVERY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityAttributeType
        
        ''' <summary>
        ''' NOT_SUBJECT_TO_REGULATIONS is member 0, so an unset field of this type carries it.
        ''' </summary>
        NOT_SUBJECT_TO_REGULATIONS
        
        PLACARDED_VEHICLE_REQUIRED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityDescriptionProcessingOptionType
        
        ''' <summary>
        ''' Only member, value 0.
        ''' </summary>
        INCLUDE_SPECIAL_PROVISIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityLabelTextOptionType
        
        ''' <summary>
        ''' APPEND is value 0; the escaped STANDARD member is value 2 and serializes as STANDARD.
        ''' </summary>
        APPEND
        
        OVERRIDE
        
        [STANDARD]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityOptionType
        
        ''' <summary>
        ''' BATTERY is member 0.
        ''' </summary>
        BATTERY
        
        HAZARDOUS_MATERIALS
        
        LIMITED_QUANTITIES_COMMODITIES
        
        ORM_D
        
        REPORTABLE_QUANTITIES
        
        SMALL_QUANTITY_EXCEPTION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityPackingGroupType
        
        ''' <summary>
        ''' The brackets are needed because Default is a Visual Basic keyword, and the XML text is
        ''' DEFAULT. As member 0, it is also the value an unset field of this type holds.
        ''' </summary>
        [DEFAULT]
        
        I
        
        II
        
        III
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityQuantityType
        
        ''' <summary>
        ''' GROSS is value 0 and NET value 1.
        ''' </summary>
        GROSS
        
        NET
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousCommodityRegulationType
        
        ''' <summary>
        ''' ADR is member 0.
        ''' </summary>
        ADR
        
        DOT
        
        IATA
        
        ORMD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HazardousContainerPackingType
        
        ''' <summary>
        ''' Only member, value 0.
        ''' </summary>
        ALL_PACKED_IN_ONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum HomeDeliveryPremiumType
        
        ''' <summary>
        ''' APPOINTMENT is member 0.
        ''' </summary>
        APPOINTMENT
        
        DATE_CERTAIN
        
        EVENING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum ImageId
        
        '''<remarks/>
        IMAGE_1
        
        '''<remarks/>
        IMAGE_2
        
        '''<remarks/>
        IMAGE_3
        
        '''<remarks/>
        IMAGE_4
        
        '''<remarks/>
        IMAGE_5
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum InternationalControlledExportType
        
        ''' <summary>
        ''' Eleven members sent by name; DEA_036 is value 0.
        ''' </summary>
        DEA_036
        
        DEA_236
        
        DEA_486
        
        DSP_05
        
        DSP_61
        
        DSP_73
        
        DSP_85
        
        DSP_94
        
        DSP_LICENSE_AGREEMENT
        
        FROM_FOREIGN_TRADE_ZONE
        
        WAREHOUSE_WITHDRAWAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum InternationalDocumentContentType
        
        ''' <summary>
        ''' DERIVED is member 0, so it is what an unset field of this type sends once its Specified
        ''' flag, where one exists, is set.
        ''' </summary>
        DERIVED
        
        DOCUMENTS_ONLY
        
        NON_DOCUMENTS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelFormatType
        
        ''' <summary>
        ''' COMMON2D is member 0.
        ''' </summary>
        COMMON2D
        
        FEDEX_FREIGHT_STRAIGHT_BILL_OF_LADING
        
        LABEL_DATA_ONLY
        
        VICS_BILL_OF_LADING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelMaskableDataType
        
        ''' <summary>
        ''' Six maskable data kinds, with CUSTOMS_VALUE as value 0.
        ''' </summary>
        CUSTOMS_VALUE
        
        DUTIES_AND_TAXES_PAYOR_ACCOUNT_NUMBER
        
        SECONDARY_BARCODE
        
        SHIPPER_ACCOUNT_NUMBER
        
        TERMS_AND_CONDITIONS
        
        TRANSPORTATION_CHARGES_PAYOR_ACCOUNT_NUMBER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelOrderType
        
        ''' <summary>
        ''' SHIPPING_LABEL_FIRST is member 0.
        ''' </summary>
        SHIPPING_LABEL_FIRST
        
        SHIPPING_LABEL_LAST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelPrintingOrientationType
        
        ''' <summary>
        ''' BOTTOM_EDGE_OF_TEXT_FIRST is member 0.
        ''' </summary>
        BOTTOM_EDGE_OF_TEXT_FIRST
        
        TOP_EDGE_OF_TEXT_FIRST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelRotationType
        
        ''' <summary>
        ''' LEFT is value 0 here and the escaped NONE is value 1, so an unset rotation holds LEFT,
        ''' not NONE.
        ''' </summary>
        LEFT
        
        ''' <summary>
        ''' The escaped NONE serializes as the text NONE.
        ''' </summary>
        [NONE]
        
        RIGHT
        
        UPSIDE_DOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LabelStockType
        
        ''' <summary>
        ''' PAPER_4X6 is member 0.
        ''' </summary>
        PAPER_4X6
        
        PAPER_4X8
        
        PAPER_4X9
        
        ''' <summary>
        ''' Members whose XML text contains a dot carry an XmlEnum attribute, because a dot cannot
        ''' appear in an identifier; PAPER_7X475 is written and read as PAPER_7X4.75. Renaming such
        ''' a member leaves the XML unchanged, but changing its XmlEnum text does not.
        ''' </summary>
        PAPER_6X4
        
        '''<remarks/>
        <XmlEnum("PAPER_7X4.75")>  _
        PAPER_7X475
        
        '''<remarks/>
        <XmlEnum("PAPER_8.5X11_BOTTOM_HALF_LABEL")>  _
        PAPER_85X11_BOTTOM_HALF_LABEL
        
        '''<remarks/>
        <XmlEnum("PAPER_8.5X11_TOP_HALF_LABEL")>  _
        PAPER_85X11_TOP_HALF_LABEL
        
        ''' <summary>
        ''' From here on, plain names serialize as spelled again.
        ''' </summary>
        PAPER_LETTER
        
        ''' <summary>
        ''' The next two members map through XmlEnum to texts containing 6.75, while their
        ''' identifiers drop the dot.
        ''' </summary>
        STOCK_4X6
        
        '''<remarks/>
        <XmlEnum("STOCK_4X6.75_LEADING_DOC_TAB")>  _
        STOCK_4X675_LEADING_DOC_TAB
        
        '''<remarks/>
        <XmlEnum("STOCK_4X6.75_TRAILING_DOC_TAB")>  _
        STOCK_4X675_TRAILING_DOC_TAB
        
        ''' <summary>
        ''' STOCK_4X8 and the two STOCK_4X9 members have no dot and need no mapping.
        ''' </summary>
        STOCK_4X8
        
        STOCK_4X9_LEADING_DOC_TAB
        
        STOCK_4X9_TRAILING_DOC_TAB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LiabilityCoverageType
        
        ''' <summary>
        ''' New is a Visual Basic keyword, so the member is escaped; the XML text is NEW.
        ''' </summary>
        [NEW]
        
        USED_OR_RECONDITIONED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum LinearUnits
        
        CM
        
        ''' <summary>
        ''' In is a Visual Basic keyword, hence the brackets; the text sent is IN.
        ''' </summary>
        [IN]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum MinimumChargeType
        
        ''' <summary>
        ''' CUSTOMER is member 0.
        ''' </summary>
        CUSTOMER
        
        CUSTOMER_FREIGHT_WEIGHT
        
        EARNED_DISCOUNT
        
        MIXED
        
        RATE_SCALE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaImporterSpecificationType
        
        ''' <summary>
        ''' IMPORTER_OF_RECORD is member 0, the value held by an unset
        ''' NaftaCertificateOfOriginDetail.ImporterSpecification.
        ''' </summary>
        IMPORTER_OF_RECORD
        
        RECIPIENT
        
        UNKNOWN
        
        VARIOUS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaNetCostMethodCode
        
        NC
        
        NO
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaPreferenceCriterionCode
        
        A
        
        B
        
        C
        
        D
        
        E
        
        F
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaProducerDeterminationCode
        
        ''' <summary>
        ''' NO_1, NO_2 and NO_3 come before YES, so YES has value 3, not 1.
        ''' </summary>
        NO_1
        
        NO_2
        
        NO_3
        
        YES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Enum NaftaProducerSpecificationType
        
        ''' <summary>
        ''' AVAILABLE_UPON_REQUEST is member 0 and UNKNOWN is last, with value 4, so an unset
        ''' ProducerSpecification does not hold UNKNOWN.
        ''' </summary>
        AVAILABLE_UPON_REQUEST
        
        MULTIPLE_SPECIFIED
        
        SAME
        
        SINGLE_SPECIFIED
        
        UNKNOWN
    End Enum

End Namespace
