Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip
    
    ''' <summary>
    ''' Client proxy for the open-shipment SOAP service. Each operation comes as a blocking call,
    ''' two Async overloads and a completion event. All of them share this instance's Url and
    ''' credentials, so changing either affects every later call made through it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="OpenShipServiceSoapBinding", [Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class OpenShipService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion callback per operation. Each is created on that operation's first Async
        ''' call and reused for every later one, and stays Nothing until then.
        ''' </summary>
        Private modifyConsolidationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private validateOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private retrieveOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteOpenConsolidationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createConsolidationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private retrievePackageInOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private retrieveConsolidatedCommoditiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private modifyPackageInOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deletePendingShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private confirmOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getConfirmOpenShipmentResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getConfirmConsolidationResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private modifyOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private confirmConsolidationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createPendingShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getModifyOpenShipmentResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deletePackagesFromOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addPackagesToOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCreateOpenShipmentResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private retrieveConsolidationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteOpenShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once credentials are no longer tied to the local-host default. The constructor sets
        ''' it for a non-local address, and any assignment to UseDefaultCredentials through this
        ''' class sets it too. While it is False, moving Url from a local host to another host turns
        ''' default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor must run first, because the Url and credential setup below
            ' replaces its defaults.
            MyBase.New
            ' The address is read from application settings once per instance, so changing the
            ' setting later does not move instances already built. This goes through the Url
            ' property below while the flag still holds its default False.
            Me.Url = My.MySettings.Default.FedExWeb_OpenShip_OpenShipService
            ' A settings value that is not an absolute URI makes New Uri throw here, so
            ' construction fails. A Nothing value counts as not local.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' A local-host service on a port of 1024 or above gets the current Windows user's
                ' credentials by default.
                Me.UseDefaultCredentials = true
                ' Left as not explicit so the Url setter can turn these credentials back off if
                ' the address later moves to another host.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the credential choice counts as fixed, and the Url
                ' setter will never change it, whatever address is assigned later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This hides the base Url (Overloads, not Overrides). The credential reset runs only when
        ''' the address is set through a reference typed as this class; setting it through a
        ''' base-class reference skips the reset.
        ''' </summary>
        Public Overloads Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The first check tests the current address, not the new one, so it must run
                ' before the assignment below. For example, moving from localhost port 8080 to
                ' another host while the flag is False turns default credentials off. AndAlso
                ' parses the new value only when the first two checks pass, so only in that case
                ' can a malformed value throw here. Otherwise the value is stored unchecked.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the flag stays False. Going
                    ' through Me.UseDefaultCredentials would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This also hides the base member. Any assignment through this class, even of the value
        ''' already held, pins the choice so later Url changes leave it alone.
        ''' </summary>
        Public Overloads Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event modifyConsolidationCompleted As modifyConsolidationCompletedEventHandler
        
        '''<remarks/>
        Public Event validateOpenShipmentCompleted As validateOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event retrieveOpenShipmentCompleted As retrieveOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteOpenConsolidationCompleted As deleteOpenConsolidationCompletedEventHandler
        
        '''<remarks/>
        Public Event createConsolidationCompleted As createConsolidationCompletedEventHandler
        
        '''<remarks/>
        Public Event retrievePackageInOpenShipmentCompleted As retrievePackageInOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event retrieveConsolidatedCommoditiesCompleted As retrieveConsolidatedCommoditiesCompletedEventHandler
        
        '''<remarks/>
        Public Event modifyPackageInOpenShipmentCompleted As modifyPackageInOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event createOpenShipmentCompleted As createOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event deletePendingShipmentCompleted As deletePendingShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event confirmOpenShipmentCompleted As confirmOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event getConfirmOpenShipmentResultsCompleted As getConfirmOpenShipmentResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event getConfirmConsolidationResultsCompleted As getConfirmConsolidationResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event modifyOpenShipmentCompleted As modifyOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event confirmConsolidationCompleted As confirmConsolidationCompletedEventHandler
        
        '''<remarks/>
        Public Event createPendingShipmentCompleted As createPendingShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event getModifyOpenShipmentResultsCompleted As getModifyOpenShipmentResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event deletePackagesFromOpenShipmentCompleted As deletePackagesFromOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event addPackagesToOpenShipmentCompleted As addPackagesToOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event getCreateOpenShipmentResultsCompleted As getCreateOpenShipmentResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event retrieveConsolidationCompleted As retrieveConsolidationCompletedEventHandler
        
        '''<remarks/>
        Public Event deleteOpenShipmentCompleted As deleteOpenShipmentCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/modifyConsolidation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function modifyConsolidation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal ModifyConsolidationRequest As ModifyConsolidationRequest) As <System.Xml.Serialization.XmlElementAttribute("ModifyConsolidationReply", [Namespace]:="http://fedex.com/ws/openship/v9")> ModifyConsolidationReply
            ' Invoke finds the method by this name and reads its SOAP attributes, so the string
            ' must match the method name exactly, or the call fails at run time. With Bare style
            ' the request object is the whole body element, named after the parameter because the
            ' attribute sets only the namespace, so renaming the parameter changes the element
            ' sent. A SOAP fault from the service is thrown here as a SoapException rather than
            ' returned as a reply.
            Dim results() As Object = Me.Invoke("modifyConsolidation", New Object() {ModifyConsolidationRequest})
            ' The reply is the only entry in results.
            Return CType(results(0),ModifyConsolidationReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub modifyConsolidationAsync(ByVal ModifyConsolidationRequest As ModifyConsolidationRequest)
            ' Passes Nothing as userState, so in the completed event this call cannot be told
            ' apart from another call started the same way.
            Me.modifyConsolidationAsync(ModifyConsolidationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub modifyConsolidationAsync(ByVal ModifyConsolidationRequest As ModifyConsolidationRequest, ByVal userState As Object)
            ' Creation is lazy and unsynchronized. Two threads racing here at worst each build an
            ' equivalent delegate, and either one works.
            If (Me.modifyConsolidationOperationCompleted Is Nothing) Then
                Me.modifyConsolidationOperationCompleted = AddressOf Me.OnmodifyConsolidationOperationCompleted
            End If
            ' This returns at once and the request runs in the background. Completion is posted
            ' through the SynchronizationContext captured now, so a call started on a Windows
            ' Forms UI thread raises its event on that thread. A userState other than Nothing must
            ' be unique among this instance's pending calls, because CancelAsync finds calls by
            ' it, and reusing one throws ArgumentException.
            Me.InvokeAsync("modifyConsolidation", New Object() {ModifyConsolidationRequest}, Me.modifyConsolidationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync. If no handler is attached, the outcome,
        ''' including any error, is dropped silently.
        ''' </summary>
        Private Sub OnmodifyConsolidationOperationCompleted(ByVal arg As Object)
            ' modifyConsolidationCompletedEvent is the hidden backing field VB creates for the
            ' event. Nothing means no handler is attached.
            If (Not (Me.modifyConsolidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on with the results, so the event fires for
                ' failed and cancelled calls too. Handlers must check them before using the reply.
                RaiseEvent modifyConsolidationCompleted(Me, New modifyConsolidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/validateOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function validateOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal ValidateOpenShipmentRequest As ValidateOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ValidateOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> ValidateOpenShipmentReply
            ' Same rules as modifyConsolidation: the name string must match the method, and the
            ' body element takes the parameter's name, ValidateOpenShipmentRequest.
            Dim results() As Object = Me.Invoke("validateOpenShipment", New Object() {ValidateOpenShipmentRequest})
            Return CType(results(0),ValidateOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub validateOpenShipmentAsync(ByVal ValidateOpenShipmentRequest As ValidateOpenShipmentRequest)
            Me.validateOpenShipmentAsync(ValidateOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub validateOpenShipmentAsync(ByVal ValidateOpenShipmentRequest As ValidateOpenShipmentRequest, ByVal userState As Object)
            If (Me.validateOpenShipmentOperationCompleted Is Nothing) Then
                Me.validateOpenShipmentOperationCompleted = AddressOf Me.OnvalidateOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("validateOpenShipment", New Object() {ValidateOpenShipmentRequest}, Me.validateOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalidateOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.validateOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Also raised on error or cancellation, and dropped silently when no handler is
                ' attached.
                RaiseEvent validateOpenShipmentCompleted(Me, New validateOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/retrieveOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function retrieveOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal RetrieveOpenShipmentRequest As RetrieveOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("RetrieveOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> RetrieveOpenShipmentReply
            ' The name must match the method. The reply is read from the RetrieveOpenShipmentReply
            ' element named on the return value.
            Dim results() As Object = Me.Invoke("retrieveOpenShipment", New Object() {RetrieveOpenShipmentRequest})
            Return CType(results(0),RetrieveOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub retrieveOpenShipmentAsync(ByVal RetrieveOpenShipmentRequest As RetrieveOpenShipmentRequest)
            Me.retrieveOpenShipmentAsync(RetrieveOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub retrieveOpenShipmentAsync(ByVal RetrieveOpenShipmentRequest As RetrieveOpenShipmentRequest, ByVal userState As Object)
            If (Me.retrieveOpenShipmentOperationCompleted Is Nothing) Then
                Me.retrieveOpenShipmentOperationCompleted = AddressOf Me.OnretrieveOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("retrieveOpenShipment", New Object() {RetrieveOpenShipmentRequest}, Me.retrieveOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnretrieveOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.retrieveOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled before reading the results carried here.
                RaiseEvent retrieveOpenShipmentCompleted(Me, New retrieveOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/deleteOpenConsolidation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteOpenConsolidation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal DeleteOpenConsolidationRequest As DeleteOpenConsolidationRequest) As <System.Xml.Serialization.XmlElementAttribute("DeleteOpenConsolidationReply", [Namespace]:="http://fedex.com/ws/openship/v9")> DeleteOpenConsolidationReply
            ' The name string and the method name must stay identical. A fault is thrown as a
            ' SoapException, not returned.
            Dim results() As Object = Me.Invoke("deleteOpenConsolidation", New Object() {DeleteOpenConsolidationRequest})
            Return CType(results(0),DeleteOpenConsolidationReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub deleteOpenConsolidationAsync(ByVal DeleteOpenConsolidationRequest As DeleteOpenConsolidationRequest)
            Me.deleteOpenConsolidationAsync(DeleteOpenConsolidationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteOpenConsolidationAsync(ByVal DeleteOpenConsolidationRequest As DeleteOpenConsolidationRequest, ByVal userState As Object)
            If (Me.deleteOpenConsolidationOperationCompleted Is Nothing) Then
                Me.deleteOpenConsolidationOperationCompleted = AddressOf Me.OndeleteOpenConsolidationOperationCompleted
            End If
            Me.InvokeAsync("deleteOpenConsolidation", New Object() {DeleteOpenConsolidationRequest}, Me.deleteOpenConsolidationOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteOpenConsolidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteOpenConsolidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteOpenConsolidationCompleted(Me, New deleteOpenConsolidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/createConsolidation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createConsolidation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal CreateConsolidationRequest As CreateConsolidationRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateConsolidationReply", [Namespace]:="http://fedex.com/ws/openship/v9")> CreateConsolidationReply
            ' The request element is named after the parameter, CreateConsolidationRequest, so the
            ' parameter and the type names must keep matching the service's schema.
            Dim results() As Object = Me.Invoke("createConsolidation", New Object() {CreateConsolidationRequest})
            Return CType(results(0),CreateConsolidationReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createConsolidationAsync(ByVal CreateConsolidationRequest As CreateConsolidationRequest)
            Me.createConsolidationAsync(CreateConsolidationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub createConsolidationAsync(ByVal CreateConsolidationRequest As CreateConsolidationRequest, ByVal userState As Object)
            If (Me.createConsolidationOperationCompleted Is Nothing) Then
                Me.createConsolidationOperationCompleted = AddressOf Me.OncreateConsolidationOperationCompleted
            End If
            Me.InvokeAsync("createConsolidation", New Object() {CreateConsolidationRequest}, Me.createConsolidationOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateConsolidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.createConsolidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createConsolidationCompleted(Me, New createConsolidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/retrievePackageInOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function retrievePackageInOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal RetrievePackageInOpenShipmentRequest As RetrievePackageInOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("RetrievePackageInOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> RetrievePackageInOpenShipmentReply
            ' Same call pattern. A fault thrown by the service ends the call here with an
            ' exception instead of a reply.
            Dim results() As Object = Me.Invoke("retrievePackageInOpenShipment", New Object() {RetrievePackageInOpenShipmentRequest})
            Return CType(results(0),RetrievePackageInOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub retrievePackageInOpenShipmentAsync(ByVal RetrievePackageInOpenShipmentRequest As RetrievePackageInOpenShipmentRequest)
            Me.retrievePackageInOpenShipmentAsync(RetrievePackageInOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub retrievePackageInOpenShipmentAsync(ByVal RetrievePackageInOpenShipmentRequest As RetrievePackageInOpenShipmentRequest, ByVal userState As Object)
            If (Me.retrievePackageInOpenShipmentOperationCompleted Is Nothing) Then
                Me.retrievePackageInOpenShipmentOperationCompleted = AddressOf Me.OnretrievePackageInOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("retrievePackageInOpenShipment", New Object() {RetrievePackageInOpenShipmentRequest}, Me.retrievePackageInOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnretrievePackageInOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.retrievePackageInOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent retrievePackageInOpenShipmentCompleted(Me, New retrievePackageInOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/retrieveConsolidatedCommodities", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function retrieveConsolidatedCommodities(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal RetrieveConsolidatedCommoditiesRequest As RetrieveConsolidatedCommoditiesRequest) As <System.Xml.Serialization.XmlElementAttribute("RetrieveConsolidatedCommoditiesReply", [Namespace]:="http://fedex.com/ws/openship/v9")> RetrieveConsolidatedCommoditiesReply
            ' The name must match the method. The reply element is
            ' RetrieveConsolidatedCommoditiesReply in the service namespace.
            Dim results() As Object = Me.Invoke("retrieveConsolidatedCommodities", New Object() {RetrieveConsolidatedCommoditiesRequest})
            Return CType(results(0),RetrieveConsolidatedCommoditiesReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub retrieveConsolidatedCommoditiesAsync(ByVal RetrieveConsolidatedCommoditiesRequest As RetrieveConsolidatedCommoditiesRequest)
            Me.retrieveConsolidatedCommoditiesAsync(RetrieveConsolidatedCommoditiesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub retrieveConsolidatedCommoditiesAsync(ByVal RetrieveConsolidatedCommoditiesRequest As RetrieveConsolidatedCommoditiesRequest, ByVal userState As Object)
            If (Me.retrieveConsolidatedCommoditiesOperationCompleted Is Nothing) Then
                Me.retrieveConsolidatedCommoditiesOperationCompleted = AddressOf Me.OnretrieveConsolidatedCommoditiesOperationCompleted
            End If
            Me.InvokeAsync("retrieveConsolidatedCommodities", New Object() {RetrieveConsolidatedCommoditiesRequest}, Me.retrieveConsolidatedCommoditiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnretrieveConsolidatedCommoditiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.retrieveConsolidatedCommoditiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent retrieveConsolidatedCommoditiesCompleted(Me, New retrieveConsolidatedCommoditiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/modifyPackageInOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function modifyPackageInOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal ModifyPackageInOpenShipmentRequest As ModifyPackageInOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ModifyPackageInOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> ModifyPackageInOpenShipmentReply
            ' Same call pattern. Renaming the parameter would change the body element sent to the
            ' service.
            Dim results() As Object = Me.Invoke("modifyPackageInOpenShipment", New Object() {ModifyPackageInOpenShipmentRequest})
            Return CType(results(0),ModifyPackageInOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub modifyPackageInOpenShipmentAsync(ByVal ModifyPackageInOpenShipmentRequest As ModifyPackageInOpenShipmentRequest)
            Me.modifyPackageInOpenShipmentAsync(ModifyPackageInOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub modifyPackageInOpenShipmentAsync(ByVal ModifyPackageInOpenShipmentRequest As ModifyPackageInOpenShipmentRequest, ByVal userState As Object)
            If (Me.modifyPackageInOpenShipmentOperationCompleted Is Nothing) Then
                Me.modifyPackageInOpenShipmentOperationCompleted = AddressOf Me.OnmodifyPackageInOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("modifyPackageInOpenShipment", New Object() {ModifyPackageInOpenShipmentRequest}, Me.modifyPackageInOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnmodifyPackageInOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.modifyPackageInOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent modifyPackageInOpenShipmentCompleted(Me, New modifyPackageInOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/createOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal CreateOpenShipmentRequest As CreateOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> CreateOpenShipmentReply
            ' The name must match the method. The reply is the only entry in results.
            Dim results() As Object = Me.Invoke("createOpenShipment", New Object() {CreateOpenShipmentRequest})
            Return CType(results(0),CreateOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createOpenShipmentAsync(ByVal CreateOpenShipmentRequest As CreateOpenShipmentRequest)
            Me.createOpenShipmentAsync(CreateOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub createOpenShipmentAsync(ByVal CreateOpenShipmentRequest As CreateOpenShipmentRequest, ByVal userState As Object)
            If (Me.createOpenShipmentOperationCompleted Is Nothing) Then
                Me.createOpenShipmentOperationCompleted = AddressOf Me.OncreateOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("createOpenShipment", New Object() {CreateOpenShipmentRequest}, Me.createOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.createOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createOpenShipmentCompleted(Me, New createOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/deletePendingShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deletePendingShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal DeletePendingShipmentRequest As DeletePendingShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("DeletePendingShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> DeletePendingShipmentReply
            ' Same call pattern. A fault ends the call here with a SoapException.
            Dim results() As Object = Me.Invoke("deletePendingShipment", New Object() {DeletePendingShipmentRequest})
            Return CType(results(0),DeletePendingShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub deletePendingShipmentAsync(ByVal DeletePendingShipmentRequest As DeletePendingShipmentRequest)
            Me.deletePendingShipmentAsync(DeletePendingShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deletePendingShipmentAsync(ByVal DeletePendingShipmentRequest As DeletePendingShipmentRequest, ByVal userState As Object)
            If (Me.deletePendingShipmentOperationCompleted Is Nothing) Then
                Me.deletePendingShipmentOperationCompleted = AddressOf Me.OndeletePendingShipmentOperationCompleted
            End If
            Me.InvokeAsync("deletePendingShipment", New Object() {DeletePendingShipmentRequest}, Me.deletePendingShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OndeletePendingShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.deletePendingShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deletePendingShipmentCompleted(Me, New deletePendingShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/confirmOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function confirmOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal ConfirmOpenShipmentRequest As ConfirmOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ConfirmOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> ConfirmOpenShipmentReply
            ' The name string must match the method. The request element is
            ' ConfirmOpenShipmentRequest, taken from the parameter name.
            Dim results() As Object = Me.Invoke("confirmOpenShipment", New Object() {ConfirmOpenShipmentRequest})
            Return CType(results(0),ConfirmOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub confirmOpenShipmentAsync(ByVal ConfirmOpenShipmentRequest As ConfirmOpenShipmentRequest)
            Me.confirmOpenShipmentAsync(ConfirmOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub confirmOpenShipmentAsync(ByVal ConfirmOpenShipmentRequest As ConfirmOpenShipmentRequest, ByVal userState As Object)
            If (Me.confirmOpenShipmentOperationCompleted Is Nothing) Then
                Me.confirmOpenShipmentOperationCompleted = AddressOf Me.OnconfirmOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("confirmOpenShipment", New Object() {ConfirmOpenShipmentRequest}, Me.confirmOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnconfirmOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.confirmOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent confirmOpenShipmentCompleted(Me, New confirmOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/getConfirmOpenShipmentResults", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getConfirmOpenShipmentResults(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal GetConfirmOpenShipmentResultsRequest As GetConfirmOpenShipmentResultsRequest) As <System.Xml.Serialization.XmlElementAttribute("GetConfirmOpenShipmentResultsReply", [Namespace]:="http://fedex.com/ws/openship/v9")> GetConfirmOpenShipmentResultsReply
            ' Same call pattern. The reply element is GetConfirmOpenShipmentResultsReply, read
            ' into the matching type.
            Dim results() As Object = Me.Invoke("getConfirmOpenShipmentResults", New Object() {GetConfirmOpenShipmentResultsRequest})
            Return CType(results(0),GetConfirmOpenShipmentResultsReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getConfirmOpenShipmentResultsAsync(ByVal GetConfirmOpenShipmentResultsRequest As GetConfirmOpenShipmentResultsRequest)
            Me.getConfirmOpenShipmentResultsAsync(GetConfirmOpenShipmentResultsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getConfirmOpenShipmentResultsAsync(ByVal GetConfirmOpenShipmentResultsRequest As GetConfirmOpenShipmentResultsRequest, ByVal userState As Object)
            If (Me.getConfirmOpenShipmentResultsOperationCompleted Is Nothing) Then
                Me.getConfirmOpenShipmentResultsOperationCompleted = AddressOf Me.OngetConfirmOpenShipmentResultsOperationCompleted
            End If
            Me.InvokeAsync("getConfirmOpenShipmentResults", New Object() {GetConfirmOpenShipmentResultsRequest}, Me.getConfirmOpenShipmentResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetConfirmOpenShipmentResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getConfirmOpenShipmentResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getConfirmOpenShipmentResultsCompleted(Me, New getConfirmOpenShipmentResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/getConfirmConsolidationResults", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getConfirmConsolidationResults(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal GetConfirmConsolidationResultsRequest As GetConfirmConsolidationResultsRequest) As <System.Xml.Serialization.XmlElementAttribute("GetConfirmConsolidationResultsReply", [Namespace]:="http://fedex.com/ws/openship/v9")> GetConfirmConsolidationResultsReply
            ' The name must match the method. The body element takes the parameter's name under
            ' Bare style.
            Dim results() As Object = Me.Invoke("getConfirmConsolidationResults", New Object() {GetConfirmConsolidationResultsRequest})
            Return CType(results(0),GetConfirmConsolidationResultsReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getConfirmConsolidationResultsAsync(ByVal GetConfirmConsolidationResultsRequest As GetConfirmConsolidationResultsRequest)
            Me.getConfirmConsolidationResultsAsync(GetConfirmConsolidationResultsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getConfirmConsolidationResultsAsync(ByVal GetConfirmConsolidationResultsRequest As GetConfirmConsolidationResultsRequest, ByVal userState As Object)
            If (Me.getConfirmConsolidationResultsOperationCompleted Is Nothing) Then
                Me.getConfirmConsolidationResultsOperationCompleted = AddressOf Me.OngetConfirmConsolidationResultsOperationCompleted
            End If
            Me.InvokeAsync("getConfirmConsolidationResults", New Object() {GetConfirmConsolidationResultsRequest}, Me.getConfirmConsolidationResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetConfirmConsolidationResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getConfirmConsolidationResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getConfirmConsolidationResultsCompleted(Me, New getConfirmConsolidationResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/modifyOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function modifyOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal ModifyOpenShipmentRequest As ModifyOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ModifyOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> ModifyOpenShipmentReply
            ' Same call pattern. A fault is thrown, not returned.
            Dim results() As Object = Me.Invoke("modifyOpenShipment", New Object() {ModifyOpenShipmentRequest})
            Return CType(results(0),ModifyOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub modifyOpenShipmentAsync(ByVal ModifyOpenShipmentRequest As ModifyOpenShipmentRequest)
            Me.modifyOpenShipmentAsync(ModifyOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub modifyOpenShipmentAsync(ByVal ModifyOpenShipmentRequest As ModifyOpenShipmentRequest, ByVal userState As Object)
            If (Me.modifyOpenShipmentOperationCompleted Is Nothing) Then
                Me.modifyOpenShipmentOperationCompleted = AddressOf Me.OnmodifyOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("modifyOpenShipment", New Object() {ModifyOpenShipmentRequest}, Me.modifyOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnmodifyOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.modifyOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent modifyOpenShipmentCompleted(Me, New modifyOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/confirmConsolidation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function confirmConsolidation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal ConfirmConsolidationRequest As ConfirmConsolidationRequest) As <System.Xml.Serialization.XmlElementAttribute("ConfirmConsolidationReply", [Namespace]:="http://fedex.com/ws/openship/v9")> ConfirmConsolidationReply
            ' The name string must match the method. The reply element is
            ' ConfirmConsolidationReply.
            Dim results() As Object = Me.Invoke("confirmConsolidation", New Object() {ConfirmConsolidationRequest})
            Return CType(results(0),ConfirmConsolidationReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub confirmConsolidationAsync(ByVal ConfirmConsolidationRequest As ConfirmConsolidationRequest)
            Me.confirmConsolidationAsync(ConfirmConsolidationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub confirmConsolidationAsync(ByVal ConfirmConsolidationRequest As ConfirmConsolidationRequest, ByVal userState As Object)
            If (Me.confirmConsolidationOperationCompleted Is Nothing) Then
                Me.confirmConsolidationOperationCompleted = AddressOf Me.OnconfirmConsolidationOperationCompleted
            End If
            Me.InvokeAsync("confirmConsolidation", New Object() {ConfirmConsolidationRequest}, Me.confirmConsolidationOperationCompleted, userState)
        End Sub
        
        Private Sub OnconfirmConsolidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.confirmConsolidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent confirmConsolidationCompleted(Me, New confirmConsolidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/createPendingShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createPendingShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal CreatePendingShipmentRequest As CreateOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("CreatePendingShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> CreateOpenShipmentReply
            ' The request type is CreateOpenShipmentRequest, but with Bare style the body element
            ' is named after the parameter, CreatePendingShipmentRequest. The
            ' CreatePendingShipmentReply element is read into a CreateOpenShipmentReply. Renaming
            ' the parameter would change the element sent.
            Dim results() As Object = Me.Invoke("createPendingShipment", New Object() {CreatePendingShipmentRequest})
            ' The cast is to the create-open reply type, matching the declared return type.
            Return CType(results(0),CreateOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createPendingShipmentAsync(ByVal CreatePendingShipmentRequest As CreateOpenShipmentRequest)
            Me.createPendingShipmentAsync(CreatePendingShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub createPendingShipmentAsync(ByVal CreatePendingShipmentRequest As CreateOpenShipmentRequest, ByVal userState As Object)
            If (Me.createPendingShipmentOperationCompleted Is Nothing) Then
                Me.createPendingShipmentOperationCompleted = AddressOf Me.OncreatePendingShipmentOperationCompleted
            End If
            Me.InvokeAsync("createPendingShipment", New Object() {CreatePendingShipmentRequest}, Me.createPendingShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OncreatePendingShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.createPendingShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry a reply of the create-open type, even though this is the
                ' pending operation.
                RaiseEvent createPendingShipmentCompleted(Me, New createPendingShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/getModifyOpenShipmentResults", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getModifyOpenShipmentResults(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal GetModifyOpenShipmentResultsRequest As GetModifyOpenShipmentResultsRequest) As <System.Xml.Serialization.XmlElementAttribute("GetModifyOpenShipmentResultsReply", [Namespace]:="http://fedex.com/ws/openship/v9")> GetModifyOpenShipmentResultsReply
            ' Same call pattern. The name must match the method exactly.
            Dim results() As Object = Me.Invoke("getModifyOpenShipmentResults", New Object() {GetModifyOpenShipmentResultsRequest})
            Return CType(results(0),GetModifyOpenShipmentResultsReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getModifyOpenShipmentResultsAsync(ByVal GetModifyOpenShipmentResultsRequest As GetModifyOpenShipmentResultsRequest)
            Me.getModifyOpenShipmentResultsAsync(GetModifyOpenShipmentResultsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getModifyOpenShipmentResultsAsync(ByVal GetModifyOpenShipmentResultsRequest As GetModifyOpenShipmentResultsRequest, ByVal userState As Object)
            If (Me.getModifyOpenShipmentResultsOperationCompleted Is Nothing) Then
                Me.getModifyOpenShipmentResultsOperationCompleted = AddressOf Me.OngetModifyOpenShipmentResultsOperationCompleted
            End If
            Me.InvokeAsync("getModifyOpenShipmentResults", New Object() {GetModifyOpenShipmentResultsRequest}, Me.getModifyOpenShipmentResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetModifyOpenShipmentResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getModifyOpenShipmentResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getModifyOpenShipmentResultsCompleted(Me, New getModifyOpenShipmentResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/deletePackagesFromOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deletePackagesFromOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal DeletePackagesFromOpenShipmentRequest As DeletePackagesFromOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("DeletePackagesFromOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> DeletePackagesFromOpenShipmentReply
            ' The name string must match the method. The request element is
            ' DeletePackagesFromOpenShipmentRequest, taken from the parameter.
            Dim results() As Object = Me.Invoke("deletePackagesFromOpenShipment", New Object() {DeletePackagesFromOpenShipmentRequest})
            Return CType(results(0),DeletePackagesFromOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub deletePackagesFromOpenShipmentAsync(ByVal DeletePackagesFromOpenShipmentRequest As DeletePackagesFromOpenShipmentRequest)
            Me.deletePackagesFromOpenShipmentAsync(DeletePackagesFromOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deletePackagesFromOpenShipmentAsync(ByVal DeletePackagesFromOpenShipmentRequest As DeletePackagesFromOpenShipmentRequest, ByVal userState As Object)
            If (Me.deletePackagesFromOpenShipmentOperationCompleted Is Nothing) Then
                Me.deletePackagesFromOpenShipmentOperationCompleted = AddressOf Me.OndeletePackagesFromOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("deletePackagesFromOpenShipment", New Object() {DeletePackagesFromOpenShipmentRequest}, Me.deletePackagesFromOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OndeletePackagesFromOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.deletePackagesFromOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deletePackagesFromOpenShipmentCompleted(Me, New deletePackagesFromOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/addPackagesToOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function addPackagesToOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal AddPackagesToOpenShipmentRequest As AddPackagesToOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("AddPackagesToOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> AddPackagesToOpenShipmentReply
            ' Same call pattern. A fault is thrown as a SoapException.
            Dim results() As Object = Me.Invoke("addPackagesToOpenShipment", New Object() {AddPackagesToOpenShipmentRequest})
            Return CType(results(0),AddPackagesToOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addPackagesToOpenShipmentAsync(ByVal AddPackagesToOpenShipmentRequest As AddPackagesToOpenShipmentRequest)
            Me.addPackagesToOpenShipmentAsync(AddPackagesToOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addPackagesToOpenShipmentAsync(ByVal AddPackagesToOpenShipmentRequest As AddPackagesToOpenShipmentRequest, ByVal userState As Object)
            If (Me.addPackagesToOpenShipmentOperationCompleted Is Nothing) Then
                Me.addPackagesToOpenShipmentOperationCompleted = AddressOf Me.OnaddPackagesToOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("addPackagesToOpenShipment", New Object() {AddPackagesToOpenShipmentRequest}, Me.addPackagesToOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddPackagesToOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.addPackagesToOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addPackagesToOpenShipmentCompleted(Me, New addPackagesToOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/getCreateOpenShipmentResults", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCreateOpenShipmentResults(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal GetCreateOpenShipmentResultsRequest As GetCreateOpenShipmentResultsRequest) As <System.Xml.Serialization.XmlElementAttribute("GetCreateOpenShipmentResultsReply", [Namespace]:="http://fedex.com/ws/openship/v9")> GetCreateOpenShipmentResultsReply
            ' The name must match the method. The reply element is
            ' GetCreateOpenShipmentResultsReply.
            Dim results() As Object = Me.Invoke("getCreateOpenShipmentResults", New Object() {GetCreateOpenShipmentResultsRequest})
            Return CType(results(0),GetCreateOpenShipmentResultsReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCreateOpenShipmentResultsAsync(ByVal GetCreateOpenShipmentResultsRequest As GetCreateOpenShipmentResultsRequest)
            Me.getCreateOpenShipmentResultsAsync(GetCreateOpenShipmentResultsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCreateOpenShipmentResultsAsync(ByVal GetCreateOpenShipmentResultsRequest As GetCreateOpenShipmentResultsRequest, ByVal userState As Object)
            If (Me.getCreateOpenShipmentResultsOperationCompleted Is Nothing) Then
                Me.getCreateOpenShipmentResultsOperationCompleted = AddressOf Me.OngetCreateOpenShipmentResultsOperationCompleted
            End If
            Me.InvokeAsync("getCreateOpenShipmentResults", New Object() {GetCreateOpenShipmentResultsRequest}, Me.getCreateOpenShipmentResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCreateOpenShipmentResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCreateOpenShipmentResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCreateOpenShipmentResultsCompleted(Me, New getCreateOpenShipmentResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/retrieveConsolidation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function retrieveConsolidation(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal RetrieveConsolidationRequest As RetrieveConsolidationRequest) As <System.Xml.Serialization.XmlElementAttribute("RetrieveConsolidationReply", [Namespace]:="http://fedex.com/ws/openship/v9")> RetrieveConsolidationReply
            ' Same call pattern. The body element takes the parameter's name.
            Dim results() As Object = Me.Invoke("retrieveConsolidation", New Object() {RetrieveConsolidationRequest})
            Return CType(results(0),RetrieveConsolidationReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub retrieveConsolidationAsync(ByVal RetrieveConsolidationRequest As RetrieveConsolidationRequest)
            Me.retrieveConsolidationAsync(RetrieveConsolidationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub retrieveConsolidationAsync(ByVal RetrieveConsolidationRequest As RetrieveConsolidationRequest, ByVal userState As Object)
            If (Me.retrieveConsolidationOperationCompleted Is Nothing) Then
                Me.retrieveConsolidationOperationCompleted = AddressOf Me.OnretrieveConsolidationOperationCompleted
            End If
            Me.InvokeAsync("retrieveConsolidation", New Object() {RetrieveConsolidationRequest}, Me.retrieveConsolidationOperationCompleted, userState)
        End Sub
        
        Private Sub OnretrieveConsolidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.retrieveConsolidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent retrieveConsolidationCompleted(Me, New retrieveConsolidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/openship/v9/deleteOpenShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteOpenShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> ByVal DeleteOpenShipmentRequest As DeleteOpenShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("DeleteOpenShipmentReply", [Namespace]:="http://fedex.com/ws/openship/v9")> DeleteOpenShipmentReply
            ' The name string must match the method. The reply is the only entry in results.
            Dim results() As Object = Me.Invoke("deleteOpenShipment", New Object() {DeleteOpenShipmentRequest})
            Return CType(results(0),DeleteOpenShipmentReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub deleteOpenShipmentAsync(ByVal DeleteOpenShipmentRequest As DeleteOpenShipmentRequest)
            Me.deleteOpenShipmentAsync(DeleteOpenShipmentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub deleteOpenShipmentAsync(ByVal DeleteOpenShipmentRequest As DeleteOpenShipmentRequest, ByVal userState As Object)
            If (Me.deleteOpenShipmentOperationCompleted Is Nothing) Then
                Me.deleteOpenShipmentOperationCompleted = AddressOf Me.OndeleteOpenShipmentOperationCompleted
            End If
            Me.InvokeAsync("deleteOpenShipment", New Object() {DeleteOpenShipmentRequest}, Me.deleteOpenShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteOpenShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteOpenShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with every operation, this fires for failed and cancelled calls too, and only
                ' when a handler is attached.
                RaiseEvent deleteOpenShipmentCompleted(Me, New deleteOpenShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This only forwards to the base. A cancelled call still reaches its completion
            ' callback, so the completed event is raised with Cancelled set. The userState must be
            ' the object passed when the call was started.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Nothing counts as not local and is not parsed.
                Return false
            End If
            ' This needs an absolute URI. Relative or malformed text throws UriFormatException to
            ' the caller, which is either the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' A URI with no explicit port reports its scheme's default, 80 for http or 443 for
            ' https. Both are below 1024, so such an address never counts as local.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
