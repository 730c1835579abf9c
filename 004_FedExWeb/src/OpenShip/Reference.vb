Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System
Imports System.Diagnostics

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

    ''' <summary>
    ''' Instances cross the wire through XmlSerializer, and the XmlType namespace must match the
    ''' service schema exactly; elements in any other namespace are not read into this type. Both
    ''' values here are plain strings with no Specified flag, so a null Category or Value is simply
    ''' left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class EdtExciseCondition
        
        Private categoryField As String
        
        Private valueField As String
        
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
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
    ''' PreferenceCriterion, ProducerDetermination and NetCostMethod are enums, which cannot be
    ''' null, so each has a Specified flag that alone decides whether it is written. ProducerId and
    ''' NetCostDateRange are references and are written whenever they are non-null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class NaftaCommodityDetail
        
        Private preferenceCriterionField As NaftaPreferenceCriterionCode
        
        Private preferenceCriterionFieldSpecified As Boolean
        
        Private producerDeterminationField As NaftaProducerDeterminationCode
        
        Private producerDeterminationFieldSpecified As Boolean
        
        Private producerIdField As String
        
        Private netCostMethodField As NaftaNetCostMethodCode
        
        Private netCostMethodFieldSpecified As Boolean
        
        Private netCostDateRangeField As DateRange
        
        Public Property PreferenceCriterion() As NaftaPreferenceCriterionCode
            Get
                Return Me.preferenceCriterionField
            End Get
            Set
                Me.preferenceCriterionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes PreferenceCriterion only when this is True, and sets it to True
        ''' when a parsed reply contains the element. XmlIgnore keeps the flag itself out of the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PreferenceCriterionSpecified() As Boolean
            Get
                Return Me.preferenceCriterionFieldSpecified
            End Get
            Set
                Me.preferenceCriterionFieldSpecified = value
            End Set
        End Property
        
        Public Property ProducerDetermination() As NaftaProducerDeterminationCode
            Get
                Return Me.producerDeterminationField
            End Get
            Set
                Me.producerDeterminationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning ProducerDetermination without also setting this to True has no effect on the
        ''' request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProducerDeterminationSpecified() As Boolean
            Get
                Return Me.producerDeterminationFieldSpecified
            End Get
            Set
                Me.producerDeterminationFieldSpecified = value
            End Set
        End Property
        
        Public Property ProducerId() As String
            Get
                Return Me.producerIdField
            End Get
            Set
                Me.producerIdField = value
            End Set
        End Property
        
        Public Property NetCostMethod() As NaftaNetCostMethodCode
            Get
                Return Me.netCostMethodField
            End Get
            Set
                Me.netCostMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After reading a reply that lacks NetCostMethod, this stays False and NetCostMethod holds
        ''' the enum's zero value. Check this flag before trusting the code.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NetCostMethodSpecified() As Boolean
            Get
                Return Me.netCostMethodFieldSpecified
            End Get
            Set
                Me.netCostMethodFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The nested range has its own Begins and Ends flags. If neither is set, an assigned
        ''' DateRange serializes as an empty element.
        ''' </summary>
        Public Property NetCostDateRange() As DateRange
            Get
                Return Me.netCostDateRangeField
            End Get
            Set
                Me.netCostDateRangeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Nothing here checks that Begins falls on or before Ends. Each bound has its own flag, so
    ''' either end can be omitted to form an open range.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class DateRange
        
        Private beginsField As Date
        
        Private beginsFieldSpecified As Boolean
        
        Private endsField As Date
        
        Private endsFieldSpecified As Boolean
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day and drops the time of day. A value at 14:30
        ''' goes out as that day alone, and parsed values come back at midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Begins() As Date
            Get
                Return Me.beginsField
            End Get
            Set
                Me.beginsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, so a new DateRange writes neither bound until a flag is set. Until
        ''' then Begins still holds Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BeginsSpecified() As Boolean
            Get
                Return Me.beginsFieldSpecified
            End Get
            Set
                Me.beginsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same day-only encoding as Begins.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property Ends() As Date
            Get
                Return Me.endsField
            End Get
            Set
                Me.endsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of BeginsSpecified, so Ends can be sent without Begins and the reverse.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EndsSpecified() As Boolean
            Get
                Return Me.endsFieldSpecified
            End Get
            Set
                Me.endsFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Only B13AFilingOption is gated by a Specified flag. The two strings and
    ''' DestinationControlDetail are omitted whenever they are null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ExportDetail
        
        Private b13AFilingOptionField As B13AFilingOptionType
        
        Private b13AFilingOptionFieldSpecified As Boolean
        
        Private exportComplianceStatementField As String
        
        Private permitNumberField As String
        
        Private destinationControlDetailField As DestinationControlDetail
        
        Public Property B13AFilingOption() As B13AFilingOptionType
            Get
                Return Me.b13AFilingOptionField
            End Get
            Set
                Me.b13AFilingOptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is left False, the filing option is dropped even when B13AFilingOption was
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property B13AFilingOptionSpecified() As Boolean
            Get
                Return Me.b13AFilingOptionFieldSpecified
            End Get
            Set
                Me.b13AFilingOptionFieldSpecified = value
            End Set
        End Property
        
        Public Property ExportComplianceStatement() As String
            Get
                Return Me.exportComplianceStatementField
            End Get
            Set
                Me.exportComplianceStatementField = value
            End Set
        End Property
        
        Public Property PermitNumber() As String
            Get
                Return Me.permitNumberField
            End Get
            Set
                Me.permitNumberField = value
            End Set
        End Property
        
        Public Property DestinationControlDetail() As DestinationControlDetail
            Get
                Return Me.destinationControlDetailField
            End Get
            Set
                Me.destinationControlDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' StatementTypes repeats, while DestinationCountries and EndUser are single strings that are
    ''' omitted when null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class DestinationControlDetail
        
        Private statementTypesField() As DestinationControlStatementType
        
        Private destinationCountriesField As String
        
        Private endUserField As String
        
        ''' <summary>
        ''' XmlElement on an array writes each item as a sibling StatementTypes element with no
        ''' wrapper. A null array and an empty array both write nothing, so a reply without the
        ''' element can leave this as Nothing; check before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StatementTypes")>  _
        Public Property StatementTypes() As DestinationControlStatementType()
            Get
                Return Me.statementTypesField
            End Get
            Set
                ' The array reference is stored as given, not copied, so later changes to the
                ' caller's array show up in what is serialized.
                Me.statementTypesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent as one element holding one string. The serializer does no splitting or joining of
        ''' its content.
        ''' </summary>
        Public Property DestinationCountries() As String
            Get
                Return Me.destinationCountriesField
            End Get
            Set
                Me.destinationCountriesField = value
            End Set
        End Property
        
        Public Property EndUser() As String
            Get
                Return Me.endUserField
            End Get
            Set
                Me.endUserField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomsDeclarationStatementDetail
        
        Private typesField() As CustomsDeclarationStatementType
        
        Private naftaLowValueStatementDetailField As NaftaLowValueStatementDetail
        
        ''' <summary>
        ''' Types is flattened in the same way as StatementTypes: one Types element per item, none
        ''' for a null or empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Types")>  _
        Public Property Types() As CustomsDeclarationStatementType()
            Get
                Return Me.typesField
            End Get
            Set
                Me.typesField = value
            End Set
        End Property
        
        Public Property NaftaLowValueStatementDetail() As NaftaLowValueStatementDetail
            Get
                Return Me.naftaLowValueStatementDetailField
            End Get
            Set
                Me.naftaLowValueStatementDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The only member is an enum behind a Specified flag. An instance with RoleSpecified False
    ''' therefore serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class NaftaLowValueStatementDetail
        
        Private roleField As CustomsRoleType
        
        Private roleFieldSpecified As Boolean
        
        Public Property Role() As CustomsRoleType
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for Role to appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set
                Me.roleFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Each report detail is its own type even where the members match, so a detail built for one
    ''' report cannot be assigned to another report's property; build a new instance instead. Null
    ''' details are left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationDocumentSpecification
        
        Private consolidationDocumentTypesField() As RequestedConsolidationDocumentType
        
        Private condensedCrnReportDetailField As CondensedCrnReportDetail
        
        Private consolidatedCommercialInvoiceDetailField As ConsolidatedCommercialInvoiceDetail
        
        Private customDocumentDetailsField() As CustomConsolidationDocumentDetail
        
        Private consolidatedCustomsLinehaulReportDetailField As ConsolidationCustomsLinehaulReportDetail
        
        Private consolidatedPartyReportDetailField As ConsolidatedPartyReportDetail
        
        Private consolidatedSoldToSummaryReportDetailField As ConsolidatedSoldToSummaryReportDetail
        
        Private customsPackingListDetailField As CustomsPackingListDetail
        
        Private crnReportDetailField As CrnReportDetail
        
        ''' <summary>
        ''' Listing a document type here and filling its matching detail property are separate
        ''' steps, and nothing in this class ties one to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ConsolidationDocumentTypes")>  _
        Public Property ConsolidationDocumentTypes() As RequestedConsolidationDocumentType()
            Get
                Return Me.consolidationDocumentTypesField
            End Get
            Set
                Me.consolidationDocumentTypesField = value
            End Set
        End Property
        
        Public Property CondensedCrnReportDetail() As CondensedCrnReportDetail
            Get
                Return Me.condensedCrnReportDetailField
            End Get
            Set
                Me.condensedCrnReportDetailField = value
            End Set
        End Property
        
        Public Property ConsolidatedCommercialInvoiceDetail() As ConsolidatedCommercialInvoiceDetail
            Get
                Return Me.consolidatedCommercialInvoiceDetailField
            End Get
            Set
                Me.consolidatedCommercialInvoiceDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the single report details, custom documents repeat. Each array item becomes one
        ''' CustomDocumentDetails element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomDocumentDetails")>  _
        Public Property CustomDocumentDetails() As CustomConsolidationDocumentDetail()
            Get
                Return Me.customDocumentDetailsField
            End Get
            Set
                Me.customDocumentDetailsField = value
            End Set
        End Property
        
        Public Property ConsolidatedCustomsLinehaulReportDetail() As ConsolidationCustomsLinehaulReportDetail
            Get
                Return Me.consolidatedCustomsLinehaulReportDetailField
            End Get
            Set
                Me.consolidatedCustomsLinehaulReportDetailField = value
            End Set
        End Property
        
        Public Property ConsolidatedPartyReportDetail() As ConsolidatedPartyReportDetail
            Get
                Return Me.consolidatedPartyReportDetailField
            End Get
            Set
                Me.consolidatedPartyReportDetailField = value
            End Set
        End Property
        
        Public Property ConsolidatedSoldToSummaryReportDetail() As ConsolidatedSoldToSummaryReportDetail
            Get
                Return Me.consolidatedSoldToSummaryReportDetailField
            End Get
            Set
                Me.consolidatedSoldToSummaryReportDetailField = value
            End Set
        End Property
        
        Public Property CustomsPackingListDetail() As CustomsPackingListDetail
            Get
                Return Me.customsPackingListDetailField
            End Get
            Set
                Me.customsPackingListDetailField = value
            End Set
        End Property
        
        Public Property CrnReportDetail() As CrnReportDetail
            Get
                Return Me.crnReportDetailField
            End Get
            Set
                Me.crnReportDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the same three members as the other report details: a format, image usages and a
    ''' signature name. Each is omitted when null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CondensedCrnReportDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like the other arrays. The array reference is stored without copying.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes how a document is produced. The three value-typed settings (ImageType, StockType,
    ''' ProvideInstructions) each need their Specified flag set to be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShippingDocumentFormat
        
        Private dispositionsField() As ShippingDocumentDispositionDetail
        
        Private topOfPageOffsetField As LinearMeasure
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private stockTypeField As ShippingDocumentStockType
        
        Private stockTypeFieldSpecified As Boolean
        
        Private provideInstructionsField As Boolean
        
        Private provideInstructionsFieldSpecified As Boolean
        
        Private optionsRequestedField() As DocumentFormatOptionType
        
        Private localizationField As Localization
        
        Private customDocumentIdentifierField As String
        
        ''' <summary>
        ''' Writes one Dispositions element per item, with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Dispositions")>  _
        Public Property Dispositions() As ShippingDocumentDispositionDetail()
            Get
                Return Me.dispositionsField
            End Get
            Set
                Me.dispositionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The measure's own ValueSpecified and UnitsSpecified must be True, or the offset is
        ''' written with no content.
        ''' </summary>
        Public Property TopOfPageOffset() As LinearMeasure
            Get
                Return Me.topOfPageOffsetField
            End Get
            Set
                Me.topOfPageOffsetField = value
            End Set
        End Property
        
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set
                Me.imageTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is left False, ImageType is not sent even after it has been assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set
                Me.imageTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property StockType() As ShippingDocumentStockType
            Get
                Return Me.stockTypeField
            End Get
            Set
                Me.stockTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls StockType in the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StockTypeSpecified() As Boolean
            Get
                Return Me.stockTypeFieldSpecified
            End Get
            Set
                Me.stockTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, but False is only sent when ProvideInstructionsSpecified is True.
        ''' Without the flag no value goes out at all, so an explicit False needs both the value and
        ''' the flag.
        ''' </summary>
        Public Property ProvideInstructions() As Boolean
            Get
                Return Me.provideInstructionsField
            End Get
            Set
                Me.provideInstructionsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ProvideInstructionsSpecified() As Boolean
            Get
                Return Me.provideInstructionsFieldSpecified
            End Get
            Set
                Me.provideInstructionsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other arrays here, XmlArrayItem nests the items. The output is a wrapper
        ''' OptionsRequested element holding one Options element per item. A null array writes no
        ''' wrapper, while an empty array writes an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property OptionsRequested() As DocumentFormatOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set
                Me.optionsRequestedField = value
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
        
        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set
                Me.customDocumentIdentifierField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Value is a Decimal and Units an enum; neither can be null, so each has a flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class LinearMeasure
        
        Private valueField As Decimal
        
        Private valueFieldSpecified As Boolean
        
        Private unitsField As LinearUnits
        
        Private unitsFieldSpecified As Boolean
        
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Value of 0 is sent only when this is True. With the flag False the element is dropped,
        ''' so a reader cannot tell an omitted offset from a zero one. For example, Value 0.5 with
        ''' both flags False serializes as an empty LinearMeasure.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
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
        ''' Independent of ValueSpecified. Setting only ValueSpecified sends a number with no units.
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
    ''' Type and Id are each gated by their own flag. With both flags False, an instance serializes
    ''' as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomerImageUsage
        
        Private typeField As CustomerImageUsageType
        
        Private typeFieldSpecified As Boolean
        
        Private idField As ImageId
        
        Private idFieldSpecified As Boolean
        
        Public Property Type() As CustomerImageUsageType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for Type to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Id() As ImageId
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for Id to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IdSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same member set as CondensedCrnReportDetail but is a separate type, so instances of
    ''' the two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidatedCommercialInvoiceDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Orientation and rotation are value types behind Specified flags. The remaining members are
    ''' references that are omitted when null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomConsolidationDocumentDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        Private labelRotationField As LabelRotationType
        
        Private labelRotationFieldSpecified As Boolean
        
        Private specificationIdField As String
        
        Private customDocumentIdentifierField As String
        
        Private docTabContentField As DocTabContent
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set
                Me.labelPrintingOrientationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of LabelRotationSpecified. Setting one flag leaves the other setting out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property
        
        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set
                Me.labelRotationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is left False, LabelRotation is not sent even when it has been assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set
                Me.labelRotationFieldSpecified = value
            End Set
        End Property
        
        Public Property SpecificationId() As String
            Get
                Return Me.specificationIdField
            End Get
            Set
                Me.specificationIdField = value
            End Set
        End Property
        
        Public Property CustomDocumentIdentifier() As String
            Get
                Return Me.customDocumentIdentifierField
            End Get
            Set
                Me.customDocumentIdentifierField = value
            End Set
        End Property
        
        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set
                Me.docTabContentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes one CustomerImageUsages element per item, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationCustomsLinehaulReportDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidatedPartyReportDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidatedSoldToSummaryReportDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomsPackingListDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same member set as the other report details, but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CrnReportDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the authentication, client, transaction and version details, then the key of the
    ''' consolidation to fetch. Each member is a reference and is omitted when null, never sent as
    ''' an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class RetrieveConsolidationRequest
        
        ''' <summary>
        ''' The class is Serializable and this field has no NonSerialized mark, so binary
        ''' serialization of a request carries this detail along with the rest.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' Its Type and Date are written only when their flags are set, so a key built with only
        ''' Index filled sends just the index.
        ''' </summary>
        Private consolidationKeyField As ConsolidationKey
        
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
        
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set
                Me.consolidationKeyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies a consolidation by type, index and date. Type and Date are value types behind
    ''' flags, and Index is a string that is omitted when null.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationKey
        
        Private typeField As ConsolidationType
        
        Private typeFieldSpecified As Boolean
        
        Private indexField As String
        
        Private dateField As Date
        
        Private dateFieldSpecified As Boolean
        
        Public Property Type() As ConsolidationType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is left False, the key goes out without a type even after Type has been
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Square brackets are needed because Date is a Visual Basic keyword; the XML element is
        ''' still named Date. As in DateRange, only the calendar day is written, so any time of day
        ''' is lost.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False, so a key built without setting this sends no date even though [Date]
        ''' holds a value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set
                Me.dateFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply read back by XmlSerializer. Members absent from the reply stay Nothing, or at their
    ''' zero value for value types without a flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetCreateOpenShipmentResultsReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
        Private indexField As String
        
        ''' <summary>
        ''' Has no Specified flag, so a reply that omits it leaves this at the enum's zero value,
        ''' which looks the same as a real value.
        ''' </summary>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read from sibling Notifications elements. It may be Nothing when the reply has none, so
        ''' check before looping.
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
        
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only when the parsed reply contained ServiceType. When it is False, ServiceType
        ''' holds the enum's zero value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like Notifications and may likewise be Nothing when the reply carries no error
        ''' labels.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
        
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the rate detail for a whole shipment. XmlSerializer maps each public read/write
    ''' property to a child element in the namespace named on XmlType. If that string stops matching
    ''' the one the service uses, incoming elements no longer bind, and every property keeps its
    ''' default without any error. Serializable lets instances pass through the runtime's binary
    ''' formatters as well. DebuggerStepThrough makes the debugger step over the plain accessors
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentRateDetail
        
        ''' <summary>
        ''' Enums and Decimal are value types and can never be Nothing, so each one is paired with a
        ''' Boolean ...Specified field. On reading, XmlSerializer sets the flag to True only when
        ''' the element is present. On writing, it emits the element only when the flag is True.
        ''' </summary>
        Private rateTypeField As ReturnedRateType
        
        ''' <summary>
        ''' When False, RateType was absent and rateTypeField holds the enum's zero value, which
        ''' must not be taken as a rate type the service returned.
        ''' </summary>
        Private rateTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Members of a reference type need no flag. Nothing means the element was absent, and a
        ''' member left at Nothing is omitted when the object is written.
        ''' </summary>
        Private rateScaleField As String
        
        Private rateZoneField As String
        
        Private pricingCodeField As PricingCodeType
        
        Private pricingCodeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        Private currencyExchangeRateField As CurrencyExchangeRate
        
        ''' <summary>
        ''' The array fields are never allocated in this class, so every array property can return
        ''' Nothing. Check for Nothing before looping.
        ''' </summary>
        Private specialRatingAppliedField() As SpecialRatingAppliedType
        
        Private dimDivisorField As String
        
        Private dimDivisorTypeField As RateDimensionalDivisorType
        
        Private dimDivisorTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A percentage kept as Decimal stays exact, so 12.5 is stored as 12.5 rather than a binary
        ''' approximation.
        ''' </summary>
        Private fuelSurchargePercentField As Decimal
        
        Private fuelSurchargePercentFieldSpecified As Boolean
        
        Private totalBillingWeightField As Weight
        
        Private totalDimWeightField As Weight
        
        Private totalBaseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private totalNetFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private totalNetFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private totalNetChargeField As Money
        
        Private totalRebatesField As Money
        
        Private totalDutiesAndTaxesField As Money
        
        Private totalNetChargeWithDutiesAndTaxesField As Money
        
        ''' <summary>
        ''' Only the shipment-level type has a list of legs. ShipmentLegRateDetail has no such
        ''' member, so legs never nest more than one level deep.
        ''' </summary>
        Private shipmentLegRateDetailsField() As ShipmentLegRateDetail
        
        Private freightRateDetailField As FreightRateDetail
        
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private dutiesAndTaxesField() As EdtCommodityTax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
        ''' <summary>
        ''' This member is typed VariableHandlingCharges, not Money, like the member above it.
        ''' </summary>
        Private totalVariableHandlingChargesField As VariableHandlingCharges
        
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with RateType
        ''' only through the name plus the Specified suffix. If either is renamed, the pairing is
        ''' lost and the value is always written, including its zero default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property RateScale() As String
            Get
                Return Me.rateScaleField
            End Get
            Set
                Me.rateScaleField = value
            End Set
        End Property
        
        Public Property RateZone() As String
            Get
                Return Me.rateZoneField
            End Get
            Set
                Me.rateZoneField = value
            End Set
        End Property
        
        Public Property PricingCode() As PricingCodeType
            Get
                Return Me.pricingCodeField
            End Get
            Set
                Me.pricingCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When building an object to send, set PricingCodeSpecified to True along with
        ''' PricingCode, or the value is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PricingCodeSpecified() As Boolean
            Get
                Return Me.pricingCodeFieldSpecified
            End Get
            Set
                Me.pricingCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test this flag before relying on RatedWeightMethod. When it is False, the enum holds its
        ''' zero value and nothing was received.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' MinimumChargeType means something only when this flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the response carries no exchange rate. Guard against that before reading
        ''' Rate or the currency codes.
        ''' </summary>
        Public Property CurrencyExchangeRate() As CurrencyExchangeRate
            Get
                Return Me.currencyExchangeRateField
            End Get
            Set
                Me.currencyExchangeRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each item as its own SpecialRatingApplied element with no
        ''' wrapping element. An empty array and Nothing both produce no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecialRatingApplied")>  _
        Public Property SpecialRatingApplied() As SpecialRatingAppliedType()
            Get
                Return Me.specialRatingAppliedField
            End Get
            Set
                Me.specialRatingAppliedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is kept as text rather than an integer because the schema type nonNegativeInteger
        ''' has no upper bound. Parse it before doing arithmetic, and expect Nothing when it is
        ''' absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DimDivisor() As String
            Get
                Return Me.dimDivisorField
            End Get
            Set
                Me.dimDivisorField = value
            End Set
        End Property
        
        Public Property DimDivisorType() As RateDimensionalDivisorType
            Get
                Return Me.dimDivisorTypeField
            End Get
            Set
                Me.dimDivisorTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag covers DimDivisorType only. DimDivisor is a String and shows it is absent by
        ''' being Nothing, so the two are checked separately.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DimDivisorTypeSpecified() As Boolean
            Get
                Return Me.dimDivisorTypeFieldSpecified
            End Get
            Set
                Me.dimDivisorTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property FuelSurchargePercent() As Decimal
            Get
                Return Me.fuelSurchargePercentField
            End Get
            Set
                Me.fuelSurchargePercentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With FuelSurchargePercent at 0, a False flag means no percent was sent, while True means
        ''' the service reported zero percent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FuelSurchargePercentSpecified() As Boolean
            Get
                Return Me.fuelSurchargePercentFieldSpecified
            End Get
            Set
                Me.fuelSurchargePercentFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Weight and Money members are Nothing when absent. Dereference them only after a null
        ''' check.
        ''' </summary>
        Public Property TotalBillingWeight() As Weight
            Get
                Return Me.totalBillingWeightField
            End Get
            Set
                Me.totalBillingWeightField = value
            End Set
        End Property
        
        Public Property TotalDimWeight() As Weight
            Get
                Return Me.totalDimWeightField
            End Get
            Set
                Me.totalDimWeightField = value
            End Set
        End Property
        
        Public Property TotalBaseCharge() As Money
            Get
                Return Me.totalBaseChargeField
            End Get
            Set
                Me.totalBaseChargeField = value
            End Set
        End Property
        
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        Public Property TotalNetFreight() As Money
            Get
                Return Me.totalNetFreightField
            End Get
            Set
                Me.totalNetFreightField = value
            End Set
        End Property
        
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        Public Property TotalNetFedExCharge() As Money
            Get
                Return Me.totalNetFedExChargeField
            End Get
            Set
                Me.totalNetFedExChargeField = value
            End Set
        End Property
        
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetCharge() As Money
            Get
                Return Me.totalNetChargeField
            End Get
            Set
                Me.totalNetChargeField = value
            End Set
        End Property
        
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        Public Property TotalDutiesAndTaxes() As Money
            Get
                Return Me.totalDutiesAndTaxesField
            End Get
            Set
                Me.totalDutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetChargeWithDutiesAndTaxes() As Money
            Get
                Return Me.totalNetChargeWithDutiesAndTaxesField
            End Get
            Set
                Me.totalNetChargeWithDutiesAndTaxesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each leg arrives as a separate ShipmentLegRateDetails element directly under this one.
        ''' The array keeps the order in which the elements appeared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentLegRateDetails")>  _
        Public Property ShipmentLegRateDetails() As ShipmentLegRateDetail()
            Get
                Return Me.shipmentLegRateDetailsField
            End Get
            Set
                Me.shipmentLegRateDetailsField = value
            End Set
        End Property
        
        Public Property FreightRateDetail() As FreightRateDetail
            Get
                Return Me.freightRateDetailField
            End Get
            Set
                Me.freightRateDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FreightDiscounts, Rebates, Surcharges, Taxes and DutiesAndTaxes follow the same
        ''' flat-array rule as SpecialRatingApplied, and each can be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item groups tax details under one harmonized code. Taxes above holds flat Tax items
        ''' instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DutiesAndTaxes")>  _
        Public Property DutiesAndTaxes() As EdtCommodityTax()
            Get
                Return Me.dutiesAndTaxesField
            End Get
            Set
                Me.dutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same type as VariableHandlingCharges above, so both members are null-checked the same
        ''' way.
        ''' </summary>
        Public Property TotalVariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.totalVariableHandlingChargesField
            End Get
            Set
                Me.totalVariableHandlingChargesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the rate detail for one leg of the shipment. It repeats the shipment-level members,
    ''' adds a description, origin and destination, and has no list of legs. It is a separate type
    ''' from ShipmentRateDetail, so one cannot be assigned to the other and values have to be copied
    ''' member by member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentLegRateDetail
        
        ''' <summary>
        ''' Description and location ids are plain strings that are Nothing when the service omits
        ''' them.
        ''' </summary>
        Private legDescriptionField As String
        
        ''' <summary>
        ''' LegOrigin and LegOriginLocationId are independent members, and either can be Nothing
        ''' while the other is set.
        ''' </summary>
        Private legOriginField As Address
        
        Private legOriginLocationIdField As String
        
        Private legDestinationField As Address
        
        Private legDestinationLocationIdField As String
        
        ''' <summary>
        ''' As at shipment level, each enum and Decimal member has a Specified flag. Only that flag
        ''' shows whether the value was actually received.
        ''' </summary>
        Private rateTypeField As ReturnedRateType
        
        Private rateTypeFieldSpecified As Boolean
        
        Private rateScaleField As String
        
        Private rateZoneField As String
        
        Private pricingCodeField As PricingCodeType
        
        Private pricingCodeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        Private currencyExchangeRateField As CurrencyExchangeRate
        
        ''' <summary>
        ''' Can be Nothing, and an empty array writes no elements.
        ''' </summary>
        Private specialRatingAppliedField() As SpecialRatingAppliedType
        
        Private dimDivisorField As String
        
        Private dimDivisorTypeField As RateDimensionalDivisorType
        
        Private dimDivisorTypeFieldSpecified As Boolean
        
        Private fuelSurchargePercentField As Decimal
        
        Private fuelSurchargePercentFieldSpecified As Boolean
        
        Private totalBillingWeightField As Weight
        
        Private totalDimWeightField As Weight
        
        Private totalBaseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private totalNetFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private totalNetFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private totalNetChargeField As Money
        
        Private totalRebatesField As Money
        
        Private totalDutiesAndTaxesField As Money
        
        Private totalNetChargeWithDutiesAndTaxesField As Money
        
        Private freightRateDetailField As FreightRateDetail
        
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private dutiesAndTaxesField() As EdtCommodityTax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
        Private totalVariableHandlingChargesField As VariableHandlingCharges
        
        Public Property LegDescription() As String
            Get
                Return Me.legDescriptionField
            End Get
            Set
                Me.legDescriptionField = value
            End Set
        End Property
        
        Public Property LegOrigin() As Address
            Get
                Return Me.legOriginField
            End Get
            Set
                Me.legOriginField = value
            End Set
        End Property
        
        Public Property LegOriginLocationId() As String
            Get
                Return Me.legOriginLocationIdField
            End Get
            Set
                Me.legOriginLocationIdField = value
            End Set
        End Property
        
        Public Property LegDestination() As Address
            Get
                Return Me.legDestinationField
            End Get
            Set
                Me.legDestinationField = value
            End Set
        End Property
        
        Public Property LegDestinationLocationId() As String
            Get
                Return Me.legDestinationLocationIdField
            End Get
            Set
                Me.legDestinationLocationIdField = value
            End Set
        End Property
        
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, and the serializer finds it by name, so keep
        ''' it named after RateType.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property RateScale() As String
            Get
                Return Me.rateScaleField
            End Get
            Set
                Me.rateScaleField = value
            End Set
        End Property
        
        Public Property RateZone() As String
            Get
                Return Me.rateZoneField
            End Get
            Set
                Me.rateZoneField = value
            End Set
        End Property
        
        Public Property PricingCode() As PricingCodeType
            Get
                Return Me.pricingCodeField
            End Get
            Set
                Me.pricingCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PricingCodeSpecified() As Boolean
            Get
                Return Me.pricingCodeFieldSpecified
            End Get
            Set
                Me.pricingCodeFieldSpecified = value
            End Set
        End Property
        
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property CurrencyExchangeRate() As CurrencyExchangeRate
            Get
                Return Me.currencyExchangeRateField
            End Get
            Set
                Me.currencyExchangeRateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SpecialRatingApplied")>  _
        Public Property SpecialRatingApplied() As SpecialRatingAppliedType()
            Get
                Return Me.specialRatingAppliedField
            End Get
            Set
                Me.specialRatingAppliedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is text for the same reason as the shipment-level DimDivisor, since the schema
        ''' integer type is unbounded.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property DimDivisor() As String
            Get
                Return Me.dimDivisorField
            End Get
            Set
                Me.dimDivisorField = value
            End Set
        End Property
        
        Public Property DimDivisorType() As RateDimensionalDivisorType
            Get
                Return Me.dimDivisorTypeField
            End Get
            Set
                Me.dimDivisorTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DimDivisorTypeSpecified() As Boolean
            Get
                Return Me.dimDivisorTypeFieldSpecified
            End Get
            Set
                Me.dimDivisorTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property FuelSurchargePercent() As Decimal
            Get
                Return Me.fuelSurchargePercentField
            End Get
            Set
                Me.fuelSurchargePercentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this flag before treating FuelSurchargePercent 0 as a real zero for this leg.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FuelSurchargePercentSpecified() As Boolean
            Get
                Return Me.fuelSurchargePercentFieldSpecified
            End Get
            Set
                Me.fuelSurchargePercentFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' These totals apply to this leg only. Each can be Nothing.
        ''' </summary>
        Public Property TotalBillingWeight() As Weight
            Get
                Return Me.totalBillingWeightField
            End Get
            Set
                Me.totalBillingWeightField = value
            End Set
        End Property
        
        Public Property TotalDimWeight() As Weight
            Get
                Return Me.totalDimWeightField
            End Get
            Set
                Me.totalDimWeightField = value
            End Set
        End Property
        
        Public Property TotalBaseCharge() As Money
            Get
                Return Me.totalBaseChargeField
            End Get
            Set
                Me.totalBaseChargeField = value
            End Set
        End Property
        
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        Public Property TotalNetFreight() As Money
            Get
                Return Me.totalNetFreightField
            End Get
            Set
                Me.totalNetFreightField = value
            End Set
        End Property
        
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        Public Property TotalNetFedExCharge() As Money
            Get
                Return Me.totalNetFedExChargeField
            End Get
            Set
                Me.totalNetFedExChargeField = value
            End Set
        End Property
        
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetCharge() As Money
            Get
                Return Me.totalNetChargeField
            End Get
            Set
                Me.totalNetChargeField = value
            End Set
        End Property
        
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        Public Property TotalDutiesAndTaxes() As Money
            Get
                Return Me.totalDutiesAndTaxesField
            End Get
            Set
                Me.totalDutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property TotalNetChargeWithDutiesAndTaxes() As Money
            Get
                Return Me.totalNetChargeWithDutiesAndTaxesField
            End Get
            Set
                Me.totalNetChargeWithDutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property FreightRateDetail() As FreightRateDetail
            Get
                Return Me.freightRateDetailField
            End Get
            Set
                Me.freightRateDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The charge arrays are flat repeated elements, and each can be Nothing when the leg has
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DutiesAndTaxes")>  _
        Public Property DutiesAndTaxes() As EdtCommodityTax()
            Get
                Return Me.dutiesAndTaxesField
            End Get
            Set
                Me.dutiesAndTaxesField = value
            End Set
        End Property
        
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
        
        Public Property TotalVariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.totalVariableHandlingChargesField
            End Get
            Set
                Me.totalVariableHandlingChargesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Serializable lets runtime serialization copy the private fields. DebuggerStepThrough makes
    ''' the debugger step over these plain accessors. The same attributes sit on every class in this
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class EdtTaxDetail
        
        Private taxTypeField As EdtTaxType
        
        ''' <summary>
        ''' The serializer writes TaxType only while this flag is True, and sets it to True when it
        ''' reads the element. Assigning TaxType alone leaves the flag False, so the value is left
        ''' out of the outgoing XML without any error.
        ''' </summary>
        Private taxTypeFieldSpecified As Boolean
        
        Private effectiveDateField As Date
        
        Private effectiveDateFieldSpecified As Boolean
        
        Private nameField As String
        
        ''' <summary>
        ''' Reference-typed members like this one have no Specified flag. Nothing means the element
        ''' is omitted on write, and Nothing is what you get when the reply has no such element.
        ''' </summary>
        Private taxableValueField As Money
        
        Private descriptionField As String
        
        Private formulaField As String
        
        Private amountField As Money
        
        ''' <summary>
        ''' When the reply has no TaxType element, this returns the enum's default member and
        ''' TaxTypeSpecified stays False, so test the flag before trusting the value. Enum text in
        ''' the reply that matches no member of EdtTaxType makes deserialization throw
        ''' InvalidOperationException instead of skipping the element.
        ''' </summary>
        Public Property TaxType() As EdtTaxType
            Get
                Return Me.taxTypeField
            End Get
            Set
                Me.taxTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer pairs it with TaxType by name,
        ''' as the member name plus "Specified", so renaming either one breaks the pairing and the
        ''' value is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxTypeSpecified() As Boolean
            Get
                Return Me.taxTypeFieldSpecified
            End Get
            Set
                Me.taxTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day as yyyy-MM-dd and drops any time of day. A
        ''' value read back always has a time of 00:00.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property TaxableValue() As Money
            Get
                Return Me.taxableValueField
            End Get
            Set
                Me.taxableValueField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Formula() As String
            Get
                Return Me.formulaField
            End Get
            Set
                Me.formulaField = value
            End Set
        End Property
        
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class VariableHandlingCharges
        
        Private variableHandlingChargeField As Money
        
        Private fixedVariableHandlingChargeField As Money
        
        Private percentVariableHandlingChargeField As Money
        
        Private totalCustomerChargeField As Money
        
        Public Property VariableHandlingCharge() As Money
            Get
                Return Me.variableHandlingChargeField
            End Get
            Set
                Me.variableHandlingChargeField = value
            End Set
        End Property
        
        Public Property FixedVariableHandlingCharge() As Money
            Get
                Return Me.fixedVariableHandlingChargeField
            End Get
            Set
                Me.fixedVariableHandlingChargeField = value
            End Set
        End Property
        
        Public Property PercentVariableHandlingCharge() As Money
            Get
                Return Me.percentVariableHandlingChargeField
            End Get
            Set
                Me.percentVariableHandlingChargeField = value
            End Set
        End Property
        
        Public Property TotalCustomerCharge() As Money
            Get
                Return Me.totalCustomerChargeField
            End Get
            Set
                Me.totalCustomerChargeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedShipmentConsolidationDetail
        
        Private typeField As ConsolidationType
        
        Private typeFieldSpecified As Boolean
        
        Private roleField As ConsolidationShipmentRoleType
        
        Private roleFieldSpecified As Boolean
        
        Private completedTransborderDistributionDetailField As CompletedTransborderDistributionDetail
        
        Private associatedTrackingIdsField() As AssociatedTrackingId
        
        Public Property Type() As ConsolidationType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False means the reply had no Type element. In that case Type holds the enum default, not
        ''' a value sent by the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Role() As ConsolidationShipmentRoleType
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as TypeSpecified, but for Role.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set
                Me.roleFieldSpecified = value
            End Set
        End Property
        
        Public Property CompletedTransborderDistributionDetail() As CompletedTransborderDistributionDetail
            Get
                Return Me.completedTransborderDistributionDetailField
            End Get
            Set
                Me.completedTransborderDistributionDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes each item as its own sibling
        ''' AssociatedTrackingIds element, with no wrapping element around them. When the reply
        ''' holds none, this reads as Nothing, not as an empty array, so check for Nothing before
        ''' looping. An empty array writes no elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedTrackingIds")>  _
        Public Property AssociatedTrackingIds() As AssociatedTrackingId()
            Get
                ' This returns the stored array itself, so changing its items changes this object.
                Return Me.associatedTrackingIdsField
            End Get
            Set
                Me.associatedTrackingIdsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedTransborderDistributionDetail
        
        Private deconsolidationLocationPostalCodeField As String
        
        Public Property DeconsolidationLocationPostalCode() As String
            Get
                Return Me.deconsolidationLocationPostalCodeField
            End Get
            Set
                Me.deconsolidationLocationPostalCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class AssociatedTrackingId
        
        Private typeField As AssociatedTrackingIdType
        
        Private typeFieldSpecified As Boolean
        
        Private trackingIdField As TrackingId
        
        Public Property Type() As AssociatedTrackingIdType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                Me.trackingIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedHoldAtLocationDetail
        
        Private holdingLocationField As ContactAndAddress
        
        Private holdingLocationTypeField As FedExLocationType
        
        Private holdingLocationTypeFieldSpecified As Boolean
        
        Public Property HoldingLocation() As ContactAndAddress
            Get
                Return Me.holdingLocationField
            End Get
            Set
                Me.holdingLocationField = value
            End Set
        End Property
        
        Public Property HoldingLocationType() As FedExLocationType
            Get
                Return Me.holdingLocationTypeField
            End Get
            Set
                Me.holdingLocationTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HoldingLocationTypeSpecified() As Boolean
            Get
                Return Me.holdingLocationTypeFieldSpecified
            End Get
            Set
                Me.holdingLocationTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedEtdDetail
        
        Private folderIdField As String
        
        Private uploadDocumentReferenceDetailsField() As UploadDocumentReferenceDetail
        
        Public Property FolderId() As String
            Get
                Return Me.folderIdField
            End Get
            Set
                Me.folderIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate UploadDocumentReferenceDetails element, with no
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("UploadDocumentReferenceDetails")>  _
        Public Property UploadDocumentReferenceDetails() As UploadDocumentReferenceDetail()
            Get
                Return Me.uploadDocumentReferenceDetailsField
            End Get
            Set
                Me.uploadDocumentReferenceDetailsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class UploadDocumentReferenceDetail
        
        Private lineNumberField As String
        
        Private customerReferenceField As String
        
        Private descriptionField As String
        
        Private documentProducerField As UploadDocumentProducerType
        
        Private documentProducerFieldSpecified As Boolean
        
        Private documentTypeField As UploadDocumentType
        
        Private documentTypeFieldSpecified As Boolean
        
        Private documentIdField As String
        
        Private documentIdProducerField As UploadDocumentIdProducer
        
        Private documentIdProducerFieldSpecified As Boolean
        
        ''' <summary>
        ''' The schema type nonNegativeInteger has no fixed size, so the value is kept as text.
        ''' Nothing in this class checks that it holds digits or that it is 0 or more. Compare it as
        ''' a number: as text, "10" sorts before "9".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property LineNumber() As String
            Get
                Return Me.lineNumberField
            End Get
            Set
                Me.lineNumberField = value
            End Set
        End Property
        
        Public Property CustomerReference() As String
            Get
                Return Me.customerReferenceField
            End Get
            Set
                Me.customerReferenceField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property DocumentProducer() As UploadDocumentProducerType
            Get
                Return Me.documentProducerField
            End Get
            Set
                Me.documentProducerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentProducerSpecified() As Boolean
            Get
                Return Me.documentProducerFieldSpecified
            End Get
            Set
                Me.documentProducerFieldSpecified = value
            End Set
        End Property
        
        Public Property DocumentType() As UploadDocumentType
            Get
                Return Me.documentTypeField
            End Get
            Set
                Me.documentTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentTypeSpecified() As Boolean
            Get
                Return Me.documentTypeFieldSpecified
            End Get
            Set
                Me.documentTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property DocumentId() As String
            Get
                Return Me.documentIdField
            End Get
            Set
                Me.documentIdField = value
            End Set
        End Property
        
        Public Property DocumentIdProducer() As UploadDocumentIdProducer
            Get
                Return Me.documentIdProducerField
            End Get
            Set
                Me.documentIdProducerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentIdProducerSpecified() As Boolean
            Get
                Return Me.documentIdProducerFieldSpecified
            End Get
            Set
                Me.documentIdProducerFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShippingDocument
        
        Private typeField As ReturnedShippingDocumentType
        
        Private typeFieldSpecified As Boolean
        
        Private localizationsField() As Localization
        
        Private groupingField As ShippingDocumentGroupingType
        
        Private groupingFieldSpecified As Boolean
        
        Private shippingDocumentDispositionField As ShippingDocumentDispositionType
        
        Private shippingDocumentDispositionFieldSpecified As Boolean
        
        Private accessReferenceField As String
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeFieldSpecified As Boolean
        
        Private resolutionField As String
        
        Private copiesToPrintField As String
        
        Private partsField() As ShippingDocumentPart
        
        Public Property Type() As ReturnedShippingDocumentType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate Localizations element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Localizations")>  _
        Public Property Localizations() As Localization()
            Get
                Return Me.localizationsField
            End Get
            Set
                Me.localizationsField = value
            End Set
        End Property
        
        Public Property Grouping() As ShippingDocumentGroupingType
            Get
                Return Me.groupingField
            End Get
            Set
                Me.groupingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property GroupingSpecified() As Boolean
            Get
                Return Me.groupingFieldSpecified
            End Get
            Set
                Me.groupingFieldSpecified = value
            End Set
        End Property
        
        Public Property ShippingDocumentDisposition() As ShippingDocumentDispositionType
            Get
                Return Me.shippingDocumentDispositionField
            End Get
            Set
                Me.shippingDocumentDispositionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShippingDocumentDispositionSpecified() As Boolean
            Get
                Return Me.shippingDocumentDispositionFieldSpecified
            End Get
            Set
                Me.shippingDocumentDispositionFieldSpecified = value
            End Set
        End Property
        
        Public Property AccessReference() As String
            Get
                Return Me.accessReferenceField
            End Get
            Set
                Me.accessReferenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An ImageType value outside ShippingDocumentImageType makes deserialization throw, just
        ''' as any other enum member here does.
        ''' </summary>
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set
                Me.imageTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeFieldSpecified
            End Get
            Set
                Me.imageTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger kept as text with no range or digit check here. Nothing omits the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Resolution() As String
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger kept as text, so "0" is within the schema type. This class does not
        ''' check it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property CopiesToPrint() As String
            Get
                Return Me.copiesToPrintField
            End Get
            Set
                Me.copiesToPrintField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Parts")>  _
        Public Property Parts() As ShippingDocumentPart()
            Get
                Return Me.partsField
            End Get
            Set
                Me.partsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShippingDocumentPart
        
        Private documentPartSequenceNumberField As String
        
        ''' <summary>
        ''' The whole decoded image of this part is held in memory as a single array.
        ''' </summary>
        Private imageField() As Byte
        
        ''' <summary>
        ''' positiveInteger starts at 1, so "0" falls outside the schema type. The value is held as
        ''' text and this class does not check it. Parse it before ordering parts, because as text
        ''' "10" sorts before "2".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property DocumentPartSequenceNumber() As String
            Get
                Return Me.documentPartSequenceNumberField
            End Get
            Set
                Me.documentPartSequenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The bytes appear in the XML as base64 text, where every 3 bytes become 4 characters. A
        ''' 30,000-byte image is therefore 40,000 characters in the reply. Nothing means the element
        ''' is absent.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class AssociatedShipmentDetail
        
        Private typeField As AssociatedShipmentType
        
        Private typeFieldSpecified As Boolean
        
        Private senderField As Party
        
        Private recipientField As Party
        
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        Private trackingIdField As TrackingId
        
        Private customerReferencesField() As CustomerReference
        
        Private shipmentOperationalDetailField As ShipmentOperationalDetail
        
        Private packageOperationalDetailField As PackageOperationalDetail
        
        Private labelField As ShippingDocument
        
        Public Property Type() As AssociatedShipmentType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Sender() As Party
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                Me.trackingIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate CustomerReferences element, with no wrapper. The
        ''' property reads as Nothing when there are none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property
        
        Public Property ShipmentOperationalDetail() As ShipmentOperationalDetail
            Get
                Return Me.shipmentOperationalDetailField
            End Get
            Set
                Me.shipmentOperationalDetailField = value
            End Set
        End Property
        
        Public Property PackageOperationalDetail() As PackageOperationalDetail
            Get
                Return Me.packageOperationalDetailField
            End Get
            Set
                Me.packageOperationalDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single document. It is a separate object from any package-level label.
        ''' </summary>
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PackageOperationalDetail
        
        Private astraHandlingTextField As String
        
        Private operationalInstructionsField() As OperationalInstruction
        
        Private barcodesField As PackageBarcodes
        
        Private groundServiceCodeField As String
        
        Public Property AstraHandlingText() As String
            Get
                Return Me.astraHandlingTextField
            End Get
            Set
                Me.astraHandlingTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The items keep the element order of the reply. Their Number values are not checked for
        ''' order or for duplicates here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OperationalInstructions")>  _
        Public Property OperationalInstructions() As OperationalInstruction()
            Get
                Return Me.operationalInstructionsField
            End Get
            Set
                Me.operationalInstructionsField = value
            End Set
        End Property
        
        Public Property Barcodes() As PackageBarcodes
            Get
                Return Me.barcodesField
            End Get
            Set
                Me.barcodesField = value
            End Set
        End Property
        
        Public Property GroundServiceCode() As String
            Get
                Return Me.groundServiceCodeField
            End Get
            Set
                Me.groundServiceCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class OperationalInstruction
        
        ''' <summary>
        ''' Defaults to 0 when the reply has no Number element. NumberSpecified is what tells an
        ''' instruction numbered 0 apart from one that carries no number.
        ''' </summary>
        Private numberField As Integer
        
        Private numberFieldSpecified As Boolean
        
        Private contentField As String
        
        Public Property Number() As Integer
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberSpecified() As Boolean
            Get
                Return Me.numberFieldSpecified
            End Get
            Set
                Me.numberFieldSpecified = value
            End Set
        End Property
        
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PackageBarcodes
        
        Private binaryBarcodesField() As BinaryBarcode
        
        Private stringBarcodesField() As StringBarcode
        
        ''' <summary>
        ''' Each item is written as a separate BinaryBarcodes element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BinaryBarcodes")>  _
        Public Property BinaryBarcodes() As BinaryBarcode()
            Get
                Return Me.binaryBarcodesField
            End Get
            Set
                Me.binaryBarcodesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate StringBarcodes element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("StringBarcodes")>  _
        Public Property StringBarcodes() As StringBarcode()
            Get
                Return Me.stringBarcodesField
            End Get
            Set
                Me.stringBarcodesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class BinaryBarcode
        
        Private typeField As BinaryBarcodeType
        
        Private typeFieldSpecified As Boolean
        
        Private valueField() As Byte
        
        Public Property Type() As BinaryBarcodeType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same base64 rule as the document image: the bytes travel as text, and Nothing means no
        ''' Value element.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class StringBarcode
        
        Private typeField As StringBarcodeType
        
        Private typeFieldSpecified As Boolean
        
        Private valueField As String
        
        Public Property Type() As StringBarcodeType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text, written as it stands. Unlike BinaryBarcode.Value it is not base64-encoded.
        ''' </summary>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedCodDetail
        
        Private collectionAmountField As Money
        
        Private adjustmentTypeField As CodAdjustmentType
        
        Private adjustmentTypeFieldSpecified As Boolean
        
        Public Property CollectionAmount() As Money
            Get
                Return Me.collectionAmountField
            End Get
            Set
                Me.collectionAmountField = value
            End Set
        End Property
        
        Public Property AdjustmentType() As CodAdjustmentType
            Get
                Return Me.adjustmentTypeField
            End Get
            Set
                Me.adjustmentTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AdjustmentTypeSpecified() As Boolean
            Get
                Return Me.adjustmentTypeFieldSpecified
            End Get
            Set
                Me.adjustmentTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedPackageDetail
        
        Private sequenceNumberField As String
        
        Private trackingIdsField() As TrackingId
        
        Private groupNumberField As String
        
        Private oversizeClassField As OversizeClassType
        
        Private oversizeClassFieldSpecified As Boolean
        
        Private packageRatingField As PackageRating
        
        Private operationalDetailField As PackageOperationalDetail
        
        Private labelField As ShippingDocument
        
        Private packageDocumentsField() As ShippingDocument
        
        Private codReturnDetailField As CodReturnPackageDetail
        
        Private signatureOptionField As SignatureOptionType
        
        Private signatureOptionFieldSpecified As Boolean
        
        Private dryIceWeightField As Weight
        
        Private hazardousPackageDetailField As CompletedHazardousPackageDetail
        
        ''' <summary>
        ''' positiveInteger held as text, so the first valid value is "1". This class does not check
        ''' the range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate TrackingIds element, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>  _
        Public Property TrackingIds() As TrackingId()
            Get
                Return Me.trackingIdsField
            End Get
            Set
                Me.trackingIdsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger held as text, so "0" is within the schema type. Parse before
        ''' comparing, because as text "10" sorts before "9".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupNumber() As String
            Get
                Return Me.groupNumberField
            End Get
            Set
                Me.groupNumberField = value
            End Set
        End Property
        
        Public Property OversizeClass() As OversizeClassType
            Get
                Return Me.oversizeClassField
            End Get
            Set
                Me.oversizeClassField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False means OversizeClass holds the enum default and was not in the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OversizeClassSpecified() As Boolean
            Get
                Return Me.oversizeClassFieldSpecified
            End Get
            Set
                Me.oversizeClassFieldSpecified = value
            End Set
        End Property
        
        Public Property PackageRating() As PackageRating
            Get
                Return Me.packageRatingField
            End Get
            Set
                Me.packageRatingField = value
            End Set
        End Property
        
        Public Property OperationalDetail() As PackageOperationalDetail
            Get
                Return Me.operationalDetailField
            End Get
            Set
                Me.operationalDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The package's own label, held apart from the PackageDocuments list.
        ''' </summary>
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate PackageDocuments element, with no wrapper. This
        ''' property reads as Nothing when there are none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PackageDocuments")>  _
        Public Property PackageDocuments() As ShippingDocument()
            Get
                Return Me.packageDocumentsField
            End Get
            Set
                Me.packageDocumentsField = value
            End Set
        End Property
        
        Public Property CodReturnDetail() As CodReturnPackageDetail
            Get
                Return Me.codReturnDetailField
            End Get
            Set
                Me.codReturnDetailField = value
            End Set
        End Property
        
        Public Property SignatureOption() As SignatureOptionType
            Get
                Return Me.signatureOptionField
            End Get
            Set
                Me.signatureOptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' False means SignatureOption holds the enum default and was not in the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SignatureOptionSpecified() As Boolean
            Get
                Return Me.signatureOptionFieldSpecified
            End Get
            Set
                Me.signatureOptionFieldSpecified = value
            End Set
        End Property
        
        Public Property DryIceWeight() As Weight
            Get
                Return Me.dryIceWeightField
            End Get
            Set
                Me.dryIceWeightField = value
            End Set
        End Property
        
        Public Property HazardousPackageDetail() As CompletedHazardousPackageDetail
            Get
                Return Me.hazardousPackageDetailField
            End Get
            Set
                Me.hazardousPackageDetailField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PackageRating
        
        Private actualRateTypeField As ReturnedRateType
        
        Private actualRateTypeFieldSpecified As Boolean
        
        Private effectiveNetDiscountField As Money
        
        Private packageRateDetailsField() As PackageRateDetail
        
        Public Property ActualRateType() As ReturnedRateType
            Get
                Return Me.actualRateTypeField
            End Get
            Set
                Me.actualRateTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActualRateTypeSpecified() As Boolean
            Get
                Return Me.actualRateTypeFieldSpecified
            End Get
            Set
                Me.actualRateTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property EffectiveNetDiscount() As Money
            Get
                Return Me.effectiveNetDiscountField
            End Get
            Set
                Me.effectiveNetDiscountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item is written as a separate PackageRateDetails element, with no wrapper. Items
        ''' keep the order of the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PackageRateDetails")>  _
        Public Property PackageRateDetails() As PackageRateDetail()
            Get
                Return Me.packageRateDetailsField
            End Get
            Set
                Me.packageRateDetailsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One package's rate figures as carried in the service's XML. XmlSerializer maps each public
    ''' property to a child element of the same name, in declaration order, under the namespace in
    ''' XmlType. Renaming a property, reordering properties or changing that namespace changes the
    ''' XML, and elements the service sends no longer bind. DebuggerStepThrough makes the debugger
    ''' step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PackageRateDetail
        Inherits Object
        
        ''' <summary>
        ''' Enum, Boolean and Decimal fields are value types and cannot be Nothing, so each has a
        ''' matching Specified flag. XmlSerializer writes the element only while the flag is True.
        ''' On reading, it sets the flag True when the element is present. A False flag means the
        ''' element was absent, and the enum then holds its zero value, not a value the service
        ''' sent.
        ''' </summary>
        Private rateTypeField As ReturnedRateType
        
        Private rateTypeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Weight and Money members are references. Nothing makes the serializer leave the element
        ''' out, and an absent element reads back as Nothing. Check for Nothing before reading an
        ''' amount or unit.
        ''' </summary>
        Private billingWeightField As Weight
        
        Private dimWeightField As Weight
        
        Private oversizeWeightField As Weight
        
        Private baseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private netFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private netFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private netChargeField As Money
        
        Private totalRebatesField As Money
        
        ''' <summary>
        ''' The four arrays below are flattened by their XmlElement attributes: each item becomes
        ''' its own sibling element with no wrapper, in array order. Nothing and an empty array both
        ''' write no element. Callers should allow for Nothing when the service sent none. Because
        ''' the element names are fixed by the attributes, renaming these properties leaves the XML
        ''' unchanged.
        ''' </summary>
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        ''' <summary>
        ''' A single nested reference; Nothing when the element was absent.
        ''' </summary>
        Private variableHandlingChargesField As VariableHandlingCharges
        
        '''<remarks/>
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                ' Setting RateType alone sends nothing. RateTypeSpecified must also be True, or
                ' the value is silently left out of the XML. The same holds for every value-type
                ' member that has a Specified flag in these classes.
                Me.rateTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer still pairs it
                ' with RateType by the name RateType plus Specified. Renaming one property without
                ' the other breaks the pairing, and the value is then always written.
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                ' Needs RatedWeightMethodSpecified set True to be written, like RateType.
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                ' Needs MinimumChargeTypeSpecified set True to be written.
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingWeight() As Weight
            Get
                Return Me.billingWeightField
            End Get
            Set
                Me.billingWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DimWeight() As Weight
            Get
                Return Me.dimWeightField
            End Get
            Set
                Me.dimWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OversizeWeight() As Weight
            Get
                Return Me.oversizeWeightField
            End Get
            Set
                Me.oversizeWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BaseCharge() As Money
            Get
                Return Me.baseChargeField
            End Get
            Set
                Me.baseChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetFreight() As Money
            Get
                Return Me.netFreightField
            End Get
            Set
                Me.netFreightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetFedExCharge() As Money
            Get
                Return Me.netFedExChargeField
            End Get
            Set
                Me.netFedExChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetCharge() As Money
            Get
                Return Me.netChargeField
            End Get
            Set
                Me.netChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CodReturnPackageDetail
        Inherits Object
        
        ''' <summary>
        ''' Cash-on-delivery return package: the collection amount, barcodes and return label.
        ''' CollectionAmount, Barcodes and Label are references and read back as Nothing when their
        ''' elements are absent.
        ''' </summary>
        Private collectionAmountField As Money
        
        ''' <summary>
        ''' Written only while AdjustmentTypeSpecified is True; otherwise the enum's zero value
        ''' stays local.
        ''' </summary>
        Private adjustmentTypeField As CodAdjustmentType
        
        Private adjustmentTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' With its Specified flag, Electronic has three states on the wire: not sent (flag False),
        ''' false and true. Setting Electronic = False without setting ElectronicSpecified sends no
        ''' element at all, so "false" and "not stated" look the same to the receiver.
        ''' </summary>
        Private electronicField As Boolean
        
        Private electronicFieldSpecified As Boolean
        
        Private barcodesField As PackageBarcodes
        
        ''' <summary>
        ''' The return label arrives as a ShippingDocument reference; Nothing when the reply carried
        ''' no label.
        ''' </summary>
        Private labelField As ShippingDocument
        
        '''<remarks/>
        Public Property CollectionAmount() As Money
            Get
                Return Me.collectionAmountField
            End Get
            Set
                Me.collectionAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdjustmentType() As CodAdjustmentType
            Get
                Return Me.adjustmentTypeField
            End Get
            Set
                Me.adjustmentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AdjustmentTypeSpecified() As Boolean
            Get
                Return Me.adjustmentTypeFieldSpecified
            End Get
            Set
                Me.adjustmentTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Electronic() As Boolean
            Get
                Return Me.electronicField
            End Get
            Set
                Me.electronicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ElectronicSpecified() As Boolean
            Get
                Return Me.electronicFieldSpecified
            End Get
            Set
                Me.electronicFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Barcodes() As PackageBarcodes
            Get
                Return Me.barcodesField
            End Get
            Set
                Me.barcodesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Label() As ShippingDocument
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CompletedHazardousPackageDetail
        Inherits Object
        
        ''' <summary>
        ''' Hazardous-goods detail for one completed package. It nests Containers, then
        ''' HazardousCommodities, then Description, Quantity, Options and NetExplosiveDetail. Any
        ''' level may be Nothing, so walk the chain with a check at each step.
        ''' </summary>
        Private referenceIdField As String
        
        ''' <summary>
        ''' Accessibility, CargoAircraftOnly, Regulation, RadioactiveTransportIndex and LabelType
        ''' each have their own Specified flag. Any subset may be present, and each flag must be
        ''' read before its value.
        ''' </summary>
        Private accessibilityField As DangerousGoodsAccessibilityType
        
        Private accessibilityFieldSpecified As Boolean
        
        ''' <summary>
        ''' A False here with CargoAircraftOnlySpecified False means the element was absent, not
        ''' that the package is allowed on other aircraft. Read the flag first.
        ''' </summary>
        Private cargoAircraftOnlyField As Boolean
        
        Private cargoAircraftOnlyFieldSpecified As Boolean
        
        Private regulationField As HazardousCommodityRegulationType
        
        Private regulationFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so a 0 here is ambiguous on its own. With
        ''' RadioactiveTransportIndexSpecified True it is a sent zero; with the flag False no
        ''' element was present. Test the flag before treating 0 as a real index.
        ''' </summary>
        Private radioactiveTransportIndexField As Decimal
        
        Private radioactiveTransportIndexFieldSpecified As Boolean
        
        Private labelTypeField As RadioactiveLabelType
        
        Private labelTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Flattened into repeated Containers elements. Nothing or an empty array writes none.
        ''' </summary>
        Private containersField() As ValidatedHazardousContainer
        
        '''<remarks/>
        Public Property ReferenceId() As String
            Get
                Return Me.referenceIdField
            End Get
            Set
                Me.referenceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Accessibility() As DangerousGoodsAccessibilityType
            Get
                Return Me.accessibilityField
            End Get
            Set
                Me.accessibilityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AccessibilitySpecified() As Boolean
            Get
                Return Me.accessibilityFieldSpecified
            End Get
            Set
                Me.accessibilityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CargoAircraftOnly() As Boolean
            Get
                Return Me.cargoAircraftOnlyField
            End Get
            Set
                Me.cargoAircraftOnlyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CargoAircraftOnlySpecified() As Boolean
            Get
                Return Me.cargoAircraftOnlyFieldSpecified
            End Get
            Set
                Me.cargoAircraftOnlyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Regulation() As HazardousCommodityRegulationType
            Get
                Return Me.regulationField
            End Get
            Set
                Me.regulationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegulationSpecified() As Boolean
            Get
                Return Me.regulationFieldSpecified
            End Get
            Set
                Me.regulationFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RadioactiveTransportIndex() As Decimal
            Get
                Return Me.radioactiveTransportIndexField
            End Get
            Set
                Me.radioactiveTransportIndexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RadioactiveTransportIndexSpecified() As Boolean
            Get
                Return Me.radioactiveTransportIndexFieldSpecified
            End Get
            Set
                Me.radioactiveTransportIndexFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelType() As RadioactiveLabelType
            Get
                Return Me.labelTypeField
            End Get
            Set
                Me.labelTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelTypeSpecified() As Boolean
            Get
                Return Me.labelTypeFieldSpecified
            End Get
            Set
                Me.labelTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Containers")>  _
        Public Property Containers() As ValidatedHazardousContainer()
            Get
                Return Me.containersField
            End Get
            Set
                Me.containersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ValidatedHazardousContainer
        Inherits Object
        
        ''' <summary>
        ''' One container of hazardous commodities. QValue is a Decimal with its own flag, so a 0
        ''' counts as sent only when QValueSpecified is True.
        ''' </summary>
        Private qValueField As Decimal
        
        Private qValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Flattened into repeated HazardousCommodities elements with no wrapper.
        ''' </summary>
        Private hazardousCommoditiesField() As ValidatedHazardousCommodityContent
        
        '''<remarks/>
        Public Property QValue() As Decimal
            Get
                Return Me.qValueField
            End Get
            Set
                Me.qValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QValueSpecified() As Boolean
            Get
                Return Me.qValueFieldSpecified
            End Get
            Set
                Me.qValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("HazardousCommodities")>  _
        Public Property HazardousCommodities() As ValidatedHazardousCommodityContent()
            Get
                Return Me.hazardousCommoditiesField
            End Get
            Set
                Me.hazardousCommoditiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ValidatedHazardousCommodityContent
        Inherits Object
        
        ''' <summary>
        ''' Description, Quantity, Options and NetExplosiveDetail are references and may each be
        ''' Nothing independently. MassPoints is the only value type here and the only member with a
        ''' Specified flag.
        ''' </summary>
        Private descriptionField As ValidatedHazardousCommodityDescription
        
        Private quantityField As HazardousCommodityQuantityDetail
        
        ''' <summary>
        ''' Read MassPointsSpecified before using this. An absent element leaves 0, which cannot be
        ''' told apart from a sent 0 without the flag.
        ''' </summary>
        Private massPointsField As Decimal
        
        Private massPointsFieldSpecified As Boolean
        
        Private optionsField As HazardousCommodityOptionDetail
        
        Private netExplosiveDetailField As NetExplosiveDetail
        
        '''<remarks/>
        Public Property Description() As ValidatedHazardousCommodityDescription
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As HazardousCommodityQuantityDetail
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MassPoints() As Decimal
            Get
                Return Me.massPointsField
            End Get
            Set
                Me.massPointsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MassPointsSpecified() As Boolean
            Get
                Return Me.massPointsFieldSpecified
            End Get
            Set
                Me.massPointsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Options() As HazardousCommodityOptionDetail
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetExplosiveDetail() As NetExplosiveDetail
            Get
                Return Me.netExplosiveDetailField
            End Get
            Set
                Me.netExplosiveDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ValidatedHazardousCommodityDescription
        Inherits Object
        
        ''' <summary>
        ''' String members need no Specified flag. Nothing leaves the element out, while an empty
        ''' string writes an empty element, so the two are not interchangeable on the wire.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Held as a String but typed nonNegativeInteger. The serializer keeps it as text and does
        ''' no arithmetic, so the value must be a plain digit string such as "0" or "12". Parse it
        ''' before comparing numerically: as text, "10" sorts before "9".
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' Written only while PackingGroupSpecified is True.
        ''' </summary>
        Private packingGroupField As HazardousCommodityPackingGroupType
        
        Private packingGroupFieldSpecified As Boolean
        
        Private packingInstructionsField As String
        
        Private properShippingNameField As String
        
        Private properShippingNameAndDescriptionField As String
        
        Private technicalNameField As String
        
        Private hazardClassField As String
        
        ''' <summary>
        ''' Each string becomes its own SubsidiaryClasses element, in array order. Nothing or an
        ''' empty array writes none.
        ''' </summary>
        Private subsidiaryClassesField() As String
        
        Private symbolsField As String
        
        Private tunnelRestrictionCodeField As String
        
        Private specialProvisionsField As String
        
        ''' <summary>
        ''' An array of enum values needs no Specified flag: absence is expressed by Nothing or an
        ''' empty array, and each item is written as its own Attributes element.
        ''' </summary>
        Private attributesField() As HazardousCommodityAttributeType
        
        Private authorizationField As String
        
        Private labelTextField As String
        
        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackingGroup() As HazardousCommodityPackingGroupType
            Get
                Return Me.packingGroupField
            End Get
            Set
                Me.packingGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackingGroupSpecified() As Boolean
            Get
                Return Me.packingGroupFieldSpecified
            End Get
            Set
                Me.packingGroupFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackingInstructions() As String
            Get
                Return Me.packingInstructionsField
            End Get
            Set
                Me.packingInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProperShippingName() As String
            Get
                Return Me.properShippingNameField
            End Get
            Set
                Me.properShippingNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProperShippingNameAndDescription() As String
            Get
                Return Me.properShippingNameAndDescriptionField
            End Get
            Set
                Me.properShippingNameAndDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TechnicalName() As String
            Get
                Return Me.technicalNameField
            End Get
            Set
                Me.technicalNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HazardClass() As String
            Get
                Return Me.hazardClassField
            End Get
            Set
                Me.hazardClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SubsidiaryClasses")>  _
        Public Property SubsidiaryClasses() As String()
            Get
                Return Me.subsidiaryClassesField
            End Get
            Set
                Me.subsidiaryClassesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Symbols() As String
            Get
                Return Me.symbolsField
            End Get
            Set
                Me.symbolsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TunnelRestrictionCode() As String
            Get
                Return Me.tunnelRestrictionCodeField
            End Get
            Set
                Me.tunnelRestrictionCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialProvisions() As String
            Get
                Return Me.specialProvisionsField
            End Get
            Set
                Me.specialProvisionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Attributes")>  _
        Public Property Attributes() As HazardousCommodityAttributeType()
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Authorization() As String
            Get
                Return Me.authorizationField
            End Get
            Set
                Me.authorizationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelText() As String
            Get
                Return Me.labelTextField
            End Get
            Set
                Me.labelTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class HazardousCommodityQuantityDetail
        Inherits Object
        
        ''' <summary>
        ''' Amount is a Decimal with a Specified flag. Units is a String and QuantityType is an enum
        ''' with its own flag. Each of the three is sent or omitted independently of the others.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Amount = 2.5 with AmountSpecified False writes no Amount element. Setting the flag True
        ''' writes it.
        ''' </summary>
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        ''' <summary>
        ''' Written only while QuantityTypeSpecified is True.
        ''' </summary>
        Private quantityTypeField As HazardousCommodityQuantityType
        
        Private quantityTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QuantityType() As HazardousCommodityQuantityType
            Get
                Return Me.quantityTypeField
            End Get
            Set
                Me.quantityTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantityTypeSpecified() As Boolean
            Get
                Return Me.quantityTypeFieldSpecified
            End Get
            Set
                Me.quantityTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class HazardousCommodityOptionDetail
        Inherits Object
        
        ''' <summary>
        ''' Written only while LabelTextOptionSpecified is True. CustomerSuppliedLabelText is a
        ''' String and is sent whenever it is not Nothing, whatever that flag says.
        ''' </summary>
        Private labelTextOptionField As HazardousCommodityLabelTextOptionType
        
        Private labelTextOptionFieldSpecified As Boolean
        
        Private customerSuppliedLabelTextField As String
        
        '''<remarks/>
        Public Property LabelTextOption() As HazardousCommodityLabelTextOptionType
            Get
                Return Me.labelTextOptionField
            End Get
            Set
                Me.labelTextOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelTextOptionSpecified() As Boolean
            Get
                Return Me.labelTextOptionFieldSpecified
            End Get
            Set
                Me.labelTextOptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerSuppliedLabelText() As String
            Get
                Return Me.customerSuppliedLabelTextField
            End Get
            Set
                Me.customerSuppliedLabelTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class NetExplosiveDetail
        Inherits Object
        
        ''' <summary>
        ''' Type and Amount have separate Specified flags, so either can be sent without the other.
        ''' Units is a String and is omitted only when Nothing.
        ''' </summary>
        Private typeField As NetExplosiveClassificationType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Check AmountSpecified before using this; an absent element leaves 0.
        ''' </summary>
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        Private unitsField As String
        
        '''<remarks/>
        Public Property Type() As NetExplosiveClassificationType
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
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetCreateOpenShipmentResultsRequest
        Inherits Object
        
        ''' <summary>
        ''' Request for the results of an open-shipment job. All members are references with no
        ''' Specified flags, so any member left Nothing is simply not written.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' As a String, JobId left as Nothing drops the element, while an empty string sends an
        ''' empty JobId element.
        ''' </summary>
        Private jobIdField As String
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class AddPackagesToOpenShipmentReply
        Inherits Object
        
        ''' <summary>
        ''' HighestSeverity has no Specified flag, so it is always written when serialized. On
        ''' reading, an absent element leaves the enum's zero value, which cannot be told apart from
        ''' a reply that sent that value.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Flattened into repeated Notifications elements. Allow for Nothing when the reply carried
        ''' none, before looping.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        ''' <summary>
        ''' Read ServiceTypeSpecified before using ServiceType. False means the reply carried no
        ''' service type, and the enum holds its zero value.
        ''' </summary>
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing when the reply carried no completed shipment detail; check before reading its
        ''' members.
        ''' </summary>
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        ''' <summary>
        ''' Flattened into repeated ErrorLabels elements. Allow for Nothing when none were returned.
        ''' </summary>
        Private errorLabelsField() As ShippingDocument
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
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
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class AddPackagesToOpenShipmentRequest
        Inherits Object
        
        ''' <summary>
        ''' Request that adds packages to an open shipment. No member has a Specified flag, so
        ''' members left Nothing are omitted and the rest are written in declaration order.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' Index is a plain String with no DataType, so it is written exactly as given and never
        ''' converted.
        ''' </summary>
        Private indexField As String
        
        ''' <summary>
        ''' Each action becomes its own Actions element in array order. Nothing or an empty array
        ''' sends no actions.
        ''' </summary>
        Private actionsField() As AddPackagesToOpenShipmentActionType
        
        ''' <summary>
        ''' Each line item becomes its own RequestedPackageLineItems element, keeping array order.
        ''' Nothing or an empty array sends no packages.
        ''' </summary>
        Private requestedPackageLineItemsField() As RequestedPackageLineItem
        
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
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Actions")>  _
        Public Property Actions() As AddPackagesToOpenShipmentActionType()
            Get
                Return Me.actionsField
            End Get
            Set
                Me.actionsField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class RequestedPackageLineItem
        Inherits Object
        
        ''' <summary>
        ''' SequenceNumber, GroupNumber and GroupPackageCount are Strings carrying XSD integer
        ''' types, and the serializer writes them as the given text. SequenceNumber is
        ''' positiveInteger, so it must be a digit string of at least "1"; "0" falls outside that
        ''' type. The two group fields are nonNegativeInteger and allow "0".
        ''' </summary>
        Private sequenceNumberField As String
        
        Private groupNumberField As String
        
        Private groupPackageCountField As String
        
        ''' <summary>
        ''' Flattened into repeated TrackingIds elements; Nothing or empty sends none.
        ''' </summary>
        Private trackingIdsField() As TrackingId
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        ''' <summary>
        ''' InsuredValue, Weight and Dimensions are references. Leaving any of them Nothing omits
        ''' its element entirely rather than sending a zero.
        ''' </summary>
        Private insuredValueField As Money
        
        Private weightField As Weight
        
        Private dimensionsField As Dimensions
        
        ''' <summary>
        ''' Written only while PhysicalPackagingSpecified is True. Otherwise the enum's zero value
        ''' stays local and no element is sent.
        ''' </summary>
        Private physicalPackagingField As PhysicalPackagingType
        
        Private physicalPackagingFieldSpecified As Boolean
        
        ''' <summary>
        ''' ItemDescription and ItemDescriptionForClearance are separate elements, each omitted only
        ''' when Nothing. An empty string still writes an empty element.
        ''' </summary>
        Private itemDescriptionField As String
        
        Private itemDescriptionForClearanceField As String
        
        ''' <summary>
        ''' CustomerReferences, ContentRecords and Commodities are each flattened into repeated
        ''' elements named by their XmlElement attributes, with no wrapper element.
        ''' </summary>
        Private customerReferencesField() As CustomerReference
        
        ''' <summary>
        ''' A single nested reference; Nothing omits the whole element.
        ''' </summary>
        Private specialServicesRequestedField As PackageSpecialServicesRequested
        
        Private contentRecordsField() As ContentRecord
        
        Private commoditiesField() As Commodity
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupNumber() As String
            Get
                Return Me.groupNumberField
            End Get
            Set
                Me.groupNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupPackageCount() As String
            Get
                Return Me.groupPackageCountField
            End Get
            Set
                Me.groupPackageCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>  _
        Public Property TrackingIds() As TrackingId()
            Get
                Return Me.trackingIdsField
            End Get
            Set
                Me.trackingIdsField = value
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
        Public Property InsuredValue() As Money
            Get
                Return Me.insuredValueField
            End Get
            Set
                Me.insuredValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhysicalPackaging() As PhysicalPackagingType
            Get
                Return Me.physicalPackagingField
            End Get
            Set
                Me.physicalPackagingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalPackagingSpecified() As Boolean
            Get
                Return Me.physicalPackagingFieldSpecified
            End Get
            Set
                Me.physicalPackagingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemDescriptionForClearance() As String
            Get
                Return Me.itemDescriptionForClearanceField
            End Get
            Set
                Me.itemDescriptionForClearanceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialServicesRequested() As PackageSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ContentRecords")>  _
        Public Property ContentRecords() As ContentRecord()
            Get
                Return Me.contentRecordsField
            End Get
            Set
                Me.contentRecordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Commodities")>  _
        Public Property Commodities() As Commodity()
            Get
                Return Me.commoditiesField
            End Get
            Set
                Me.commoditiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class VariableHandlingChargeDetail
        Inherits Object
        
        ''' <summary>
        ''' FixedValue is a Money reference and is written whenever it is not Nothing. PercentValue,
        ''' RateElementBasis and RateTypeBasis are value types, each written only while its own
        ''' Specified flag is True.
        ''' </summary>
        Private fixedValueField As Money
        
        ''' <summary>
        ''' The serializer writes the Decimal as given, with no scaling. PercentValue = 5 with
        ''' PercentValueSpecified False writes nothing; with the flag True it writes 5.
        ''' </summary>
        Private percentValueField As Decimal
        
        Private percentValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Needs RateElementBasisSpecified set True to be written.
        ''' </summary>
        Private rateElementBasisField As RateElementBasisType
        
        Private rateElementBasisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Needs RateTypeBasisSpecified set True to be written. This flag is independent of the
        ''' RateElementBasis flag, so either basis can be sent alone.
        ''' </summary>
        Private rateTypeBasisField As RateTypeBasisType
        
        Private rateTypeBasisFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property FixedValue() As Money
            Get
                Return Me.fixedValueField
            End Get
            Set
                Me.fixedValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PercentValue() As Decimal
            Get
                Return Me.percentValueField
            End Get
            Set
                Me.percentValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentValueSpecified() As Boolean
            Get
                Return Me.percentValueFieldSpecified
            End Get
            Set
                Me.percentValueFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RateElementBasis() As RateElementBasisType
            Get
                Return Me.rateElementBasisField
            End Get
            Set
                Me.rateElementBasisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateElementBasisSpecified() As Boolean
            Get
                Return Me.rateElementBasisFieldSpecified
            End Get
            Set
                Me.rateElementBasisFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set
                Me.rateTypeBasisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ModifyPackageInOpenShipmentRequest

        ''' <summary>
        ''' The XmlType namespace on this class qualifies every element it writes, and it must match
        ''' the namespace of the service schema. Every type in this file uses the same string. The
        ''' serializer writes elements in the order the properties are declared, so moving a
        ''' property moves its element in the message.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Sent as given, with no format check here. Nothing omits the element.
        ''' </summary>
        Private indexField As String

        ''' <summary>
        ''' XmlElementAttribute on the property makes each entry its own Actions element with no
        ''' wrapping element. For example, two actions produce two sibling Actions elements. Nothing
        ''' and an empty array both produce no element.
        ''' </summary>
        Private actionsField() As ModifyPackageInOpenShipmentActionType

        Private trackingIdField As TrackingId

        ''' <summary>
        ''' Nothing omits the element, so the request then carries only the actions and the
        ''' identifiers.
        ''' </summary>
        Private requestedPackageLineItemField As RequestedPackageLineItem

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                ' The class carries DebuggerStepThrough, so stepping in the debugger passes over
                ' these accessors.
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Actions")>
        Public Property Actions() As ModifyPackageInOpenShipmentActionType()
            Get
                Return Me.actionsField
            End Get
            Set(value As ModifyPackageInOpenShipmentActionType())
                ' The array is stored by reference. Entries changed after assignment are what get
                ' serialized.
                Me.actionsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedPackageLineItem() As RequestedPackageLineItem
            Get
                Return Me.requestedPackageLineItemField
            End Get
            Set(value As RequestedPackageLineItem)
                Me.requestedPackageLineItemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ConsolidatedCommodityDestinationDetail

        ''' <summary>
        ''' Both codes are plain strings with no length or format check here; a Nothing value omits
        ''' its element. The class is Partial, so extra members can live in another file in the same
        ''' namespace. Serializable lets binary serialization copy the private fields, including the
        ''' Specified flag.
        ''' </summary>
        Private countryCodeField As String

        Private stateOrProvinceCodeField As String

        ''' <summary>
        ''' Defaults to False. Setting Residential alone does not put it in the message;
        ''' ResidentialSpecified must also be True.
        ''' </summary>
        Private residentialField As Boolean

        ''' <summary>
        ''' This is the companion flag for Residential. XmlSerializer writes the Residential element
        ''' only while this flag is True, and it sets the flag to True when a reply carries the
        ''' element. A Boolean cannot be Nothing, so without this flag an unset False and an
        ''' explicit False look the same.
        ''' </summary>
        Private residentialFieldSpecified As Boolean

        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set(value As String)
                Me.countryCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set(value As String)
                Me.stateOrProvinceCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set(value As Boolean)
                ' Leaves ResidentialSpecified unchanged, so callers set both.
                Me.residentialField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ResidentialSpecified() As Boolean
            Get
                Return Me.residentialFieldSpecified
            End Get
            Set(value As Boolean)
                ' Clearing this drops the element from the next serialization but keeps the stored
                ' Residential value.
                Me.residentialFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>
    Partial Public Class ConsolidatedCommodity

        ''' <summary>
        ''' Nothing omits the destination element, so the commodity is then sent without country,
        ''' state or residential data.
        ''' </summary>
        Private destinationDetailField As ConsolidatedCommodityDestinationDetail

        Private commodityField As Commodity

        '''<remarks/>
        Public Property DestinationDetail() As ConsolidatedCommodityDestinationDetail
            Get
                Return Me.destinationDetailField
            End Get
            Set(value As ConsolidatedCommodityDestinationDetail)
                Me.destinationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Commodity() As Commodity
            Get
                Return Me.commodityField
            End Get
            Set(value As Commodity)
                Me.commodityField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ConsolidatedCommodityDetail

        ''' <summary>
        ''' The Specified pattern applies only to the Decimal field below. The String and Money
        ''' fields express absence as Nothing.
        ''' </summary>
        Private groupDescriptionField As String

        ''' <summary>
        ''' Decimal defaults to 0, which is also a valid quantity, so a 0 alone does not mean the
        ''' element was absent.
        ''' </summary>
        Private subtotalQuantityField As Decimal

        ''' <summary>
        ''' Works like ResidentialSpecified: while it is False the SubtotalQuantity element is left
        ''' out. For example, SubtotalQuantity = 12 with this flag False sends no quantity at all. A
        ''' reply without the element leaves 0 here and the flag False, so read the flag before
        ''' trusting a 0.
        ''' </summary>
        Private subtotalQuantityFieldSpecified As Boolean

        ''' <summary>
        ''' Carried as received. It is not derived from the Commodities entries.
        ''' </summary>
        Private subtotalCustomsValueField As Money

        ''' <summary>
        ''' Each entry is written as its own Commodities element. Test for Nothing before iterating
        ''' a deserialized instance.
        ''' </summary>
        Private commoditiesField() As ConsolidatedCommodity

        '''<remarks/>
        Public Property GroupDescription() As String
            Get
                Return Me.groupDescriptionField
            End Get
            Set(value As String)
                Me.groupDescriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SubtotalQuantity() As Decimal
            Get
                Return Me.subtotalQuantityField
            End Get
            Set(value As Decimal)
                ' Leaves SubtotalQuantitySpecified unchanged. Set it to True as well, or the value
                ' is not written.
                Me.subtotalQuantityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SubtotalQuantitySpecified() As Boolean
            Get
                Return Me.subtotalQuantityFieldSpecified
            End Get
            Set(value As Boolean)
                Me.subtotalQuantityFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SubtotalCustomsValue() As Money
            Get
                Return Me.subtotalCustomsValueField
            End Get
            Set(value As Money)
                Me.subtotalCustomsValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Commodities")>
        Public Property Commodities() As ConsolidatedCommodity()
            Get
                Return Me.commoditiesField
            End Get
            Set(value As ConsolidatedCommodity())
                Me.commoditiesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ConsolidatedCommoditiesSummaryDetail

        ''' <summary>
        ''' Carried exactly as set or received. Nothing in this class sums the
        ''' ConsolidatedCommodities entries into it.
        ''' </summary>
        Private totalCustomsValueField As Money

        ''' <summary>
        ''' Each entry is written as its own ConsolidatedCommodities element with no wrapper.
        ''' Nothing or an empty array writes none, and a read may leave it Nothing.
        ''' </summary>
        Private consolidatedCommoditiesField() As ConsolidatedCommodityDetail

        '''<remarks/>
        Public Property TotalCustomsValue() As Money
            Get
                Return Me.totalCustomsValueField
            End Get
            Set(value As Money)
                Me.totalCustomsValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ConsolidatedCommodities")> _
        Public Property ConsolidatedCommodities() As ConsolidatedCommodityDetail()
            Get
                Return Me.consolidatedCommoditiesField
            End Get
            Set(value As ConsolidatedCommodityDetail())
                Me.consolidatedCommoditiesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrieveConsolidatedCommoditiesReply

        ''' <summary>
        ''' A value type with no Specified companion. It is always written, and on read it keeps its
        ''' default when the element is missing. Read it together with Notifications before using
        ''' the rest of the reply.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType

        ''' <summary>
        ''' Filled from repeated Notifications elements with no wrapper. It may be Nothing when the
        ''' reply carries none, so test for Nothing before iterating.
        ''' </summary>
        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Stays Nothing when the reply has no summary element, so test before reading.
        ''' </summary>
        Private consolidatedCommoditiesSummaryField As ConsolidatedCommoditiesSummaryDetail

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidatedCommoditiesSummary() As ConsolidatedCommoditiesSummaryDetail
            Get
                Return Me.consolidatedCommoditiesSummaryField
            End Get
            Set(value As ConsolidatedCommoditiesSummaryDetail)
                Me.consolidatedCommoditiesSummaryField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>
    Partial Public Class RetrieveConsolidatedCommoditiesRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' This is the same ConsolidationKey type that CreateConsolidationReply returns and
        ''' DeleteOpenConsolidationRequest sends. Nothing omits the element.
        ''' </summary>
        Private consolidationKeyField As ConsolidationKey

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set(value As ConsolidationKey)
                Me.consolidationKeyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrievePackageInOpenShipmentReply

        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Stays Nothing when the reply has no line item, for example alongside error
        ''' notifications, so test before use.
        ''' </summary>
        Private requestedPackageLineItemField As RequestedPackageLineItem

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedPackageLineItem() As RequestedPackageLineItem
            Get
                Return Me.requestedPackageLineItemField
            End Get
            Set(value As RequestedPackageLineItem)
                Me.requestedPackageLineItemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrievePackageInOpenShipmentRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Index and TrackingId are separate elements. Each one is omitted when Nothing, and
        ''' nothing here requires either.
        ''' </summary>
        Private indexField As String

        Private trackingIdField As TrackingId

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>
    Partial Public Class CreateConsolidationReply

        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' This key is typed ConsolidationKey, the same type that
        ''' RetrieveConsolidatedCommoditiesRequest and DeleteOpenConsolidationRequest send. Stays
        ''' Nothing if the reply lacks it.
        ''' </summary>
        Private consolidationKeyField As ConsolidationKey

        ''' <summary>
        ''' Repeated TrackingIds elements with no wrapper. May be Nothing when none are returned.
        ''' </summary>
        Private trackingIdsField() As TrackingId

        ''' <summary>
        ''' Repeated EffectiveDistributionLocations elements with no wrapper. May be Nothing when
        ''' none are returned.
        ''' </summary>
        Private effectiveDistributionLocationsField() As RequestedDistributionLocation

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set(value As ConsolidationKey)
                Me.consolidationKeyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>
        Public Property TrackingIds() As TrackingId()
            Get
                Return Me.trackingIdsField
            End Get
            Set(value As TrackingId())
                Me.trackingIdsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EffectiveDistributionLocations")>
        Public Property EffectiveDistributionLocations() As RequestedDistributionLocation()
            Get
                Return Me.effectiveDistributionLocationsField
            End Get
            Set(value As RequestedDistributionLocation())
                Me.effectiveDistributionLocationsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class CreateConsolidationRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Sent as given, and Nothing omits the element. It is a separate field from any
        ''' ConsolidationKey, which this request does not carry.
        ''' </summary>
        Private consolidationIndexField As String

        ''' <summary>
        ''' Nothing omits the consolidation details. The reply type for modifying returns the same
        ''' RequestedConsolidation type.
        ''' </summary>
        Private requestedConsolidationField As RequestedConsolidation

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidationIndex() As String
            Get
                Return Me.consolidationIndexField
            End Get
            Set(value As String)
                Me.consolidationIndexField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedConsolidation() As RequestedConsolidation
            Get
                Return Me.requestedConsolidationField
            End Get
            Set(value As RequestedConsolidation)
                Me.requestedConsolidationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class DeleteOpenConsolidationReply

        Private highestSeverityField As NotificationSeverityType

        ''' <summary>
        ''' The only outcome data in this reply, besides HighestSeverity, is this list. It may be
        ''' Nothing.
        ''' </summary>
        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class DeleteOpenConsolidationRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Both ConsolidationKey and TrackingId are optional here. Each one is omitted when
        ''' Nothing.
        ''' </summary>
        Private consolidationKeyField As ConsolidationKey

        Private trackingIdField As TrackingId

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set(value As ConsolidationKey)
                Me.consolidationKeyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrieveOpenShipmentReply

        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Echoed as a plain string. It is Nothing when the reply omits it.
        ''' </summary>
        Private indexField As String

        ''' <summary>
        ''' Stays Nothing when the reply lacks the shipment element, so test before reading.
        ''' </summary>
        Private requestedShipmentField As RequestedShipment

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedShipment() As RequestedShipment
            Get
                Return Me.requestedShipmentField
            End Get
            Set(value As RequestedShipment)
                Me.requestedShipmentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrieveOpenShipmentRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' The only field past the common header, sent as given. Nothing omits it.
        ''' </summary>
        Private indexField As String

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ValidateOpenShipmentReply

        Private highestSeverityField As NotificationSeverityType

        ''' <summary>
        ''' For a validation call this list and HighestSeverity are the whole result. It may be
        ''' Nothing when the reply carries no notifications.
        ''' </summary>
        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ValidateOpenShipmentRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Sent as given, and Nothing omits the element.
        ''' </summary>
        Private indexField As String

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ModifyConsolidationReply

        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Stays Nothing when the reply has no consolidation element.
        ''' </summary>
        Private requestedConsolidationField As RequestedConsolidation

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedConsolidation() As RequestedConsolidation
            Get
                Return Me.requestedConsolidationField
            End Get
            Set(value As RequestedConsolidation)
                Me.requestedConsolidationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class modifyConsolidationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the operation's return values. Result reads only index 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly builds these arguments. The
        ''' array is kept by reference, not copied, so later changes to it show through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ModifyConsolidationReply
            Get
                ' Throws before any cast when the call did not succeed: a
                ' TargetInvocationException wrapping Error when Error is set, or an
                ' InvalidOperationException when Cancelled is True. Handlers should test Error and
                ' Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Only the first entry of the results array is read. The cast throws
                ' InvalidCastException if that entry is of another type, and a Nothing entry comes
                ' back as Nothing.
                Return CType(Me.results(0),ModifyConsolidationReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class validateOpenShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ValidateOpenShipmentReply
            Get
                ' As in the other completed-event arguments, a failed or cancelled validation
                ' throws here rather than returning a reply.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ValidateOpenShipmentReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class retrieveOpenShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As RetrieveOpenShipmentReply
            Get
                ' A failed or cancelled call throws here, so a handler that skips the Error check
                ' never reaches the shipment data.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetrieveOpenShipmentReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class deleteOpenConsolidationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As DeleteOpenConsolidationReply
            Get
                ' The delete reply carries only severity, notifications, transaction detail and
                ' version, so success must be judged from those once no exception is thrown.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteOpenConsolidationReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class createConsolidationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As CreateConsolidationReply
            Get
                ' Throws for a failed or cancelled call, so read the new ConsolidationKey only
                ' after checking Error and Cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CreateConsolidationReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class retrievePackageInOpenShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As RetrievePackageInOpenShipmentReply
            Get
                ' Throws for a failed or cancelled call, so check Error and Cancelled before
                ' reading the package line item.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetrievePackageInOpenShipmentReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class retrieveConsolidatedCommoditiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As RetrieveConsolidatedCommoditiesReply
            Get
                ' Throws for a failed or cancelled call, so check Error and Cancelled before
                ' walking the commodity summary.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetrieveConsolidatedCommoditiesReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class modifyPackageInOpenShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ModifyPackageInOpenShipmentReply
            Get
                ' Throws for a failed or cancelled call, so check Error and Cancelled before using
                ' the reply.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ModifyPackageInOpenShipmentReply)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Each OpenShip enum is written as its member name. Renaming a member changes the XML text and
    ''' breaks matching with the service, and an unknown literal in a reply makes deserialization
    ''' throw.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AccessorRoleType
        
        SHIPMENT_COMPLETOR
        
        SHIPMENT_INITIATOR
    End Enum
    
    ''' <summary>
    ''' An unset field of this type holds STRONG_VALIDATION, the zero member.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AddPackagesToOpenShipmentActionType
        
        STRONG_VALIDATION
        
        WEAK_VALIDATION
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AdditionalLabelsType
        
        BROKER
        
        CONSIGNEE
        
        CUSTOMS
        
        DESTINATION
        
        FREIGHT_REFERENCE
        
        MANIFEST
        
        ORIGIN
        
        RECIPIENT
        
        SHIPPER
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AlcoholRecipientType
        
        CONSUMER
        
        LICENSEE
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AssociatedAccountNumberType
        
        FEDEX_EXPRESS
        
        FEDEX_FREIGHT
        
        FEDEX_GROUND
        
        FEDEX_OFFICE
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AssociatedShipmentType
        
        ''' <summary>
        ''' The numeric values in these lists follow declaration order only, so inserting a member
        ''' shifts every later value. Never persist them as numbers.
        ''' </summary>
        COD_AND_DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
        
        COD_RETURN
        
        DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AssociatedTrackingIdType
        
        COD_AND_DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
        
        COD_RETURN
        
        CONSOLIDATION_DOCUMENTS
        
        CONSOLIDATION_MASTER
        
        DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN
    End Enum
    
    ''' <summary>
    ''' The zero member is ALLOW_ASYNCHRONOUS, so an unset value of this type means that member.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AsynchronousProcessingOptionType
        
        ALLOW_ASYNCHRONOUS
        
        ASYNCHRONOUS_ONLY
        
        SYNCHRONOUS_ONLY
    End Enum
    
    ''' <summary>
    ''' Reports which path the service took. Read it from the reply rather than assuming it matches
    ''' the option requested.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum AsynchronousProcessingResultType
        
        ASYNCHRONOUSLY_PROCESSED
        
        SYNCHRONOUSLY_PROCESSED
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum B13AFilingOptionType
        
        FEDEX_TO_STAMP
        
        FILED_ELECTRONICALLY
        
        MANUALLY_ATTACHED
        
        NOT_REQUIRED
        
        SUMMARY_REPORTING
    End Enum
    
    ''' <summary>
    ''' Member names such as CODE128_WIDEBAR must stay exactly as listed, underscores included, to
    ''' match the schema literals.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum BarcodeSymbologyType
        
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
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum BinaryBarcodeType
        
        ''' <summary>
        ''' Single member, so every value of this type, including the default, is COMMON_2D.
        ''' </summary>
        COMMON_2D
    End Enum
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum BrokerType
        
        EXPORT
        
        IMPORT
    End Enum
    
    ''' <summary>
    ''' These codes are passed through as text and are not interpreted here.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum CarrierCodeType
        
        FDXC
        
        FDXE
        
        FDXG
        
        FXCC
        
        FXFR
        
        FXSP
    End Enum
    
    ''' <summary>
    ''' The zero member is CURRENT_PACKAGE, so an unset value selects it.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9"),  _
     System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    Public Enum ChargeBasisLevelType
        
        CURRENT_PACKAGE
        
        SUM_OF_PACKAGES
    End Enum

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShippingDocumentImageType
        
        '''<remarks/>
        DOC
        
        '''<remarks/>
        DPL
        
        '''<remarks/>
        EPL2
        
        '''<remarks/>
        PDF
        
        '''<remarks/>
        PNG
        
        '''<remarks/>
        RTF
        
        '''<remarks/>
        TEXT
        
        '''<remarks/>
        ZPLII
    End Enum
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShippingDocumentStockType
        
        '''<remarks/>
        OP_900_LG_B
        
        '''<remarks/>
        OP_900_LL_B
        
        '''<remarks/>
        OP_950
        
        '''<remarks/>
        PAPER_4X6
        
        '''<remarks/>
        PAPER_4_PER_PAGE_PORTRAIT
        
        '''<remarks/>
        PAPER_LETTER
        
        '''<remarks/>
        STOCK_4X6
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("STOCK_4X6.75_LEADING_DOC_TAB")>  _
        STOCK_4X675_LEADING_DOC_TAB
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("STOCK_4X6.75_TRAILING_DOC_TAB")>  _
        STOCK_4X675_TRAILING_DOC_TAB
        
        '''<remarks/>
        STOCK_4X8
        
        '''<remarks/>
        STOCK_4X9_LEADING_DOC_TAB
        
        '''<remarks/>
        STOCK_4X9_TRAILING_DOC_TAB
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SignatureOptionType
        
        '''<remarks/>
        ADULT
        
        '''<remarks/>
        DIRECT
        
        '''<remarks/>
        INDIRECT
        
        '''<remarks/>
        NO_SIGNATURE_REQUIRED
        
        '''<remarks/>
        SERVICE_DEFAULT
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SmartPostAncillaryEndorsementType
        
        '''<remarks/>
        ADDRESS_CORRECTION
        
        '''<remarks/>
        CARRIER_LEAVE_IF_NO_RESPONSE
        
        '''<remarks/>
        CHANGE_SERVICE
        
        '''<remarks/>
        FORWARDING_SERVICE
        
        '''<remarks/>
        RETURN_SERVICE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SmartPostIndiciaType
        
        '''<remarks/>
        MEDIA_MAIL
        
        '''<remarks/>
        PARCEL_RETURN
        
        '''<remarks/>
        PARCEL_SELECT
        
        '''<remarks/>
        PRESORTED_BOUND_PRINTED_MATTER
        
        '''<remarks/>
        PRESORTED_STANDARD
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SmartPostShipmentProcessingOptionType
        
        '''<remarks/>
        GROUND_TRACKING_NUMBER_REQUESTED
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SpecialRatingAppliedType
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FIXED_FUEL_SURCHARGE
        
        '''<remarks/>
        IMPORT_PRICING
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SplitPaymentType
        
        '''<remarks/>
        APPOINTMENT_DELIVERY
        
        '''<remarks/>
        PIECE_COUNT_VERIFICATION
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SurchargeLevelType
        
        '''<remarks/>
        PACKAGE
        
        '''<remarks/>
        SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SurchargeType
        
        '''<remarks/>
        ADDITIONAL_HANDLING
        
        '''<remarks/>
        ANCILLARY_FEE
        
        '''<remarks/>
        APPOINTMENT_DELIVERY
        
        '''<remarks/>
        BROKER_SELECT_OPTION
        
        '''<remarks/>
        CANADIAN_DESTINATION
        
        '''<remarks/>
        CLEARANCE_ENTRY_FEE
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        CUT_FLOWERS
        
        '''<remarks/>
        DANGEROUS_GOODS
        
        '''<remarks/>
        DELIVERY_AREA
        
        '''<remarks/>
        DELIVERY_CONFIRMATION
        
        '''<remarks/>
        DOCUMENTATION_FEE
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        EMAIL_LABEL
        
        '''<remarks/>
        EUROPE_FIRST
        
        '''<remarks/>
        EXCESS_VALUE
        
        '''<remarks/>
        EXHIBITION
        
        '''<remarks/>
        EXPORT
        
        '''<remarks/>
        EXTRA_SURFACE_HANDLING_CHARGE
        
        '''<remarks/>
        EXTREME_LENGTH
        
        '''<remarks/>
        FEDEX_INTRACOUNTRY_FEES
        
        '''<remarks/>
        FEDEX_TAG
        
        '''<remarks/>
        FICE
        
        '''<remarks/>
        FLATBED
        
        '''<remarks/>
        FREIGHT_GUARANTEE
        
        '''<remarks/>
        FREIGHT_ON_VALUE
        
        '''<remarks/>
        FREIGHT_TO_COLLECT
        
        '''<remarks/>
        FUEL
        
        '''<remarks/>
        HOLD_AT_LOCATION
        
        '''<remarks/>
        HOME_DELIVERY_APPOINTMENT
        
        '''<remarks/>
        HOME_DELIVERY_DATE_CERTAIN
        
        '''<remarks/>
        HOME_DELIVERY_EVENING
        
        '''<remarks/>
        INSIDE_DELIVERY
        
        '''<remarks/>
        INSIDE_PICKUP
        
        '''<remarks/>
        INSURED_VALUE
        
        '''<remarks/>
        INTERHAWAII
        
        '''<remarks/>
        LIFTGATE_DELIVERY
        
        '''<remarks/>
        LIFTGATE_PICKUP
        
        '''<remarks/>
        LIMITED_ACCESS_DELIVERY
        
        '''<remarks/>
        LIMITED_ACCESS_PICKUP
        
        '''<remarks/>
        METRO_DELIVERY
        
        '''<remarks/>
        METRO_PICKUP
        
        '''<remarks/>
        NON_MACHINABLE
        
        '''<remarks/>
        OFFSHORE
        
        '''<remarks/>
        ON_CALL_PICKUP
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        OUT_OF_DELIVERY_AREA
        
        '''<remarks/>
        OUT_OF_PICKUP_AREA
        
        '''<remarks/>
        OVERSIZE
        
        '''<remarks/>
        OVER_DIMENSION
        
        '''<remarks/>
        PIECE_COUNT_VERIFICATION
        
        '''<remarks/>
        PRE_DELIVERY_NOTIFICATION
        
        '''<remarks/>
        PRIORITY_ALERT
        
        '''<remarks/>
        PROTECTION_FROM_FREEZING
        
        '''<remarks/>
        REGIONAL_MALL_DELIVERY
        
        '''<remarks/>
        REGIONAL_MALL_PICKUP
        
        '''<remarks/>
        REROUTE
        
        '''<remarks/>
        RESCHEDULE
        
        '''<remarks/>
        RESIDENTIAL_DELIVERY
        
        '''<remarks/>
        RESIDENTIAL_PICKUP
        
        '''<remarks/>
        RETURN_LABEL
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
        
        '''<remarks/>
        SIGNATURE_OPTION
        
        '''<remarks/>
        TARP
        
        '''<remarks/>
        THIRD_PARTY_CONSIGNEE
        
        '''<remarks/>
        TRANSMART_SERVICE_FEE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum TaxType
        
        '''<remarks/>
        EXPORT
        
        '''<remarks/>
        GST
        
        '''<remarks/>
        HST
        
        '''<remarks/>
        INTRACOUNTRY
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PST
        
        '''<remarks/>
        VAT
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum TaxesOrMiscellaneousChargeType
        
        '''<remarks/>
        COMMISSIONS
        
        '''<remarks/>
        DISCOUNTS
        
        '''<remarks/>
        HANDLING_FEES
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        ROYALTIES_AND_LICENSE_FEES
        
        '''<remarks/>
        TAXES
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum TinType
        
        '''<remarks/>
        BUSINESS_NATIONAL
        
        '''<remarks/>
        BUSINESS_STATE
        
        '''<remarks/>
        BUSINESS_UNION
        
        '''<remarks/>
        PERSONAL_NATIONAL
        
        '''<remarks/>
        PERSONAL_STATE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum TrackingIdType
        
        '''<remarks/>
        EXPRESS
        
        '''<remarks/>
        FEDEX
        
        '''<remarks/>
        FREIGHT
        
        '''<remarks/>
        GROUND
        
        '''<remarks/>
        USPS
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum TransborderDistributionRoutingType
        
        '''<remarks/>
        BY_METER
        
        '''<remarks/>
        BY_ORIGIN
        
        '''<remarks/>
        CUSTOMER_SPECIFIED
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum TransborderDistributionSpecialServiceType
        
        '''<remarks/>
        FEDEX_LTL
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum TransitTimeType
        
        '''<remarks/>
        EIGHTEEN_DAYS
        
        '''<remarks/>
        EIGHT_DAYS
        
        '''<remarks/>
        ELEVEN_DAYS
        
        '''<remarks/>
        FIFTEEN_DAYS
        
        '''<remarks/>
        FIVE_DAYS
        
        '''<remarks/>
        FOURTEEN_DAYS
        
        '''<remarks/>
        FOUR_DAYS
        
        '''<remarks/>
        NINETEEN_DAYS
        
        '''<remarks/>
        NINE_DAYS
        
        '''<remarks/>
        ONE_DAY
        
        '''<remarks/>
        SEVENTEEN_DAYS
        
        '''<remarks/>
        SEVEN_DAYS
        
        '''<remarks/>
        SIXTEEN_DAYS
        
        '''<remarks/>
        SIX_DAYS
        
        '''<remarks/>
        TEN_DAYS
        
        '''<remarks/>
        THIRTEEN_DAYS
        
        '''<remarks/>
        THREE_DAYS
        
        '''<remarks/>
        TWELVE_DAYS
        
        '''<remarks/>
        TWENTY_DAYS
        
        '''<remarks/>
        TWO_DAYS
        
        '''<remarks/>
        UNKNOWN
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum UnitSystemType
        
        '''<remarks/>
        ENGLISH
        
        '''<remarks/>
        METRIC
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum UploadDocumentIdProducer
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        FEDEX_CAFE
        
        '''<remarks/>
        FEDEX_CSHP
        
        '''<remarks/>
        FEDEX_FXRS
        
        '''<remarks/>
        FEDEX_GSMW
        
        '''<remarks/>
        FEDEX_GTM
        
        '''<remarks/>
        FEDEX_INET
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum UploadDocumentProducerType
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        FEDEX_CLS
        
        '''<remarks/>
        FEDEX_GSMW
        
        '''<remarks/>
        FEDEX_GTM
        
        '''<remarks/>
        OTHER
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum UploadDocumentType
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        ETD_LABEL
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PRO_FORMA_INVOICE
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum VolumeUnits
        
        '''<remarks/>
        CUBIC_FT
        
        '''<remarks/>
        CUBIC_M
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum WeightUnits
        
        '''<remarks/>
        KG
        
        '''<remarks/>
        LB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub validateOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As validateOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub confirmOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As confirmOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getConfirmOpenShipmentResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getConfirmOpenShipmentResultsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub createOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As createOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getCreateOpenShipmentResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getCreateOpenShipmentResultsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub retrieveOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub modifyOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As modifyOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getModifyOpenShipmentResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getModifyOpenShipmentResultsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deleteOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As deleteOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub createPendingShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As createPendingShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deletePendingShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As deletePendingShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub addPackagesToOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As addPackagesToOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub modifyPackageInOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As modifyPackageInOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub retrievePackageInOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As retrievePackageInOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deletePackagesFromOpenShipmentCompletedEventHandler(ByVal sender As Object, ByVal e As deletePackagesFromOpenShipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub createConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As createConsolidationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub modifyConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As modifyConsolidationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub retrieveConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveConsolidationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub retrieveConsolidatedCommoditiesCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveConsolidatedCommoditiesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub confirmConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As confirmConsolidationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub getConfirmConsolidationResultsCompletedEventHandler(ByVal sender As Object, ByVal e As getConfirmConsolidationResultsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub deleteOpenConsolidationCompletedEventHandler(ByVal sender As Object, ByVal e As deleteOpenConsolidationCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CodAddTransportationChargeBasisType
        
        COD_SURCHARGE
        
        NET_CHARGE
        
        NET_FREIGHT
        
        TOTAL_CUSTOMER_CHARGE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CodAdjustmentType
        
        ''' <summary>
        ''' CHARGES_ADDED is 0 and NONE is 1. An unset field therefore means CHARGES_ADDED, not
        ''' NONE.
        ''' </summary>
        CHARGES_ADDED
        
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CodCollectionType
        
        ''' <summary>
        ''' ANY is 0 and is the value an unset field carries.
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CodReturnReferenceIndicatorType
        
        INVOICE
        
        PO
        
        REFERENCE
        
        TRACKING
    End Enum
    
    ''' <summary>
    ''' XmlSerializer turns these classes into request XML. Each class is written in the schema
    ''' namespace given in its XmlTypeAttribute, so changing that namespace, a class name or a
    ''' property name changes the XML the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class Commodity
        
        ''' <summary>
        ''' Commodity describes one kind of goods in a shipment. Its String, class and array members
        ''' are left out of the XML while they are Nothing.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' NumberOfPieces is text typed as xs:nonNegativeInteger, so it must hold a whole number of
        ''' zero or more, such as "3", and not "2.5" or "-1".
        ''' </summary>
        Private numberOfPiecesField As String
        
        Private descriptionField As String
        
        Private countryOfManufactureField As String
        
        Private harmonizedCodeField As String
        
        Private weightField As Weight
        
        ''' <summary>
        ''' A Decimal can never be Nothing, so QuantitySpecified decides whether Quantity is written
        ''' at all. With the flag False, Quantity is left out whatever it holds. With the flag True
        ''' and Quantity never set, 0 is sent.
        ''' </summary>
        Private quantityField As Decimal
        
        ''' <summary>
        ''' On reading XML, this flag is set True only when a Quantity element was present.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        Private quantityUnitsField As String
        
        Private additionalMeasuresField() As Measure
        
        Private unitPriceField As Money
        
        Private customsValueField As Money
        
        Private exciseConditionsField() As EdtExciseCondition
        
        Private exportLicenseNumberField As String
        
        ''' <summary>
        ''' An expiration date is written only while ExportLicenseExpirationDateSpecified is True.
        ''' Otherwise the default Date value would have to be sent or nothing at all.
        ''' </summary>
        Private exportLicenseExpirationDateField As Date
        
        Private exportLicenseExpirationDateFieldSpecified As Boolean
        
        Private cIMarksAndNumbersField As String
        
        Private partNumberField As String
        
        Private naftaDetailField As NaftaCommodityDetail
        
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
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property NumberOfPieces() As String
            Get
                Return Me.numberOfPiecesField
            End Get
            Set
                Me.numberOfPiecesField = value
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
        
        '''<remarks/>
        Public Property CountryOfManufacture() As String
            Get
                Return Me.countryOfManufactureField
            End Get
            Set
                Me.countryOfManufactureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HarmonizedCode() As String
            Get
                Return Me.harmonizedCodeField
            End Get
            Set
                Me.harmonizedCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                ' Setting Quantity does not set QuantitySpecified; set both, or the value is
                ' silently dropped from the request.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QuantityUnits() As String
            Get
                Return Me.quantityUnitsField
            End Get
            Set
                Me.quantityUnitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AdditionalMeasures")>  _
        Public Property AdditionalMeasures() As Measure()
            Get
                ' Each entry is written as its own AdditionalMeasures element directly inside
                ' Commodity, with no wrapping element. Nothing and an empty array both write none.
                Return Me.additionalMeasuresField
            End Get
            Set
                Me.additionalMeasuresField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UnitPrice() As Money
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ExciseConditions")>  _
        Public Property ExciseConditions() As EdtExciseCondition()
            Get
                ' ExciseConditions follows the same repeated-element rule as AdditionalMeasures:
                ' one ExciseConditions element per entry and no wrapper.
                Return Me.exciseConditionsField
            End Get
            Set
                Me.exciseConditionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportLicenseNumber() As String
            Get
                Return Me.exportLicenseNumberField
            End Get
            Set
                Me.exportLicenseNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExportLicenseExpirationDate() As Date
            Get
                ' DataType "date" writes only year, month and day; any time of day on the value is
                ' dropped and never reaches the service.
                Return Me.exportLicenseExpirationDateField
            End Get
            Set
                Me.exportLicenseExpirationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExportLicenseExpirationDateSpecified() As Boolean
            Get
                Return Me.exportLicenseExpirationDateFieldSpecified
            End Get
            Set
                Me.exportLicenseExpirationDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CIMarksAndNumbers() As String
            Get
                Return Me.cIMarksAndNumbersField
            End Get
            Set
                Me.cIMarksAndNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NaftaDetail() As NaftaCommodityDetail
            Get
                Return Me.naftaDetailField
            End Get
            Set
                ' NaftaDetail is written only when it is not Nothing; none of its members are sent
                ' otherwise.
                Me.naftaDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationType
        
        '''<remarks/>
        INTERNATIONAL_DISTRIBUTION_FREIGHT
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_GROUND_DIRECT_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_GROUND_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_PRIORITY_DISTRIBUTION
        
        '''<remarks/>
        TRANSBORDER_DISTRIBUTION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomDeliveryWindowType
        
        ''' <summary>
        ''' AFTER is 0, so an unset window type reads as AFTER.
        ''' </summary>
        AFTER
        
        BEFORE
        
        BETWEEN
        
        ''' <summary>
        ''' The brackets are needed because On is a Visual Basic keyword. The member is still
        ''' serialized as ON without brackets.
        ''' </summary>
        [ON]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomLabelCoordinateUnits
        
        MILS
        
        PIXELS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomerImageUsageType
        
        LETTER_HEAD
        
        SIGNATURE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomerReferenceType
        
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomerSpecifiedLabelGenerationOptionType
        
        CONTENT_ON_SHIPPING_LABEL_ONLY
        
        CONTENT_ON_SHIPPING_LABEL_PREFERRED
        
        CONTENT_ON_SUPPLEMENTAL_LABEL_ONLY
    End Enum
    
    ''' <summary>
    ''' Customs data for an international shipment. Enum and Boolean members need their Specified
    ''' flags. Arrays write one element per item, and reference members are left out when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomsClearanceDetail
        
        Private brokersField() As BrokerDetail
        
        Private clearanceBrokerageField As ClearanceBrokerageType
        
        Private clearanceBrokerageFieldSpecified As Boolean
        
        Private customsOptionsField As CustomsOptionDetail
        
        Private importerOfRecordField As Party
        
        Private recipientCustomsIdField As RecipientCustomsId
        
        Private dutiesPaymentField As Payment
        
        Private documentContentField As InternationalDocumentContentType
        
        Private documentContentFieldSpecified As Boolean
        
        Private customsValueField As Money
        
        Private freightOnValueField As FreightOnValueType
        
        Private freightOnValueFieldSpecified As Boolean
        
        Private insuranceChargesField As Money
        
        Private partiesToTransactionAreRelatedField As Boolean
        
        Private partiesToTransactionAreRelatedFieldSpecified As Boolean
        
        Private commercialInvoiceField As CommercialInvoice
        
        Private commoditiesField() As Commodity
        
        Private exportDetailField As ExportDetail
        
        Private regulatoryControlsField() As RegulatoryControlType
        
        Private declarationStatementDetailField As CustomsDeclarationStatementDetail
        
        ''' <summary>
        ''' One Brokers element is written per BrokerDetail, in array order. Nothing or an empty
        ''' array sends no brokers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Brokers")>  _
        Public Property Brokers() As BrokerDetail()
            Get
                Return Me.brokersField
            End Get
            Set
                Me.brokersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClearanceBrokerage is sent only while ClearanceBrokerageSpecified is True.
        ''' </summary>
        Public Property ClearanceBrokerage() As ClearanceBrokerageType
            Get
                Return Me.clearanceBrokerageField
            End Get
            Set
                Me.clearanceBrokerageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClearanceBrokerageSpecified() As Boolean
            Get
                Return Me.clearanceBrokerageFieldSpecified
            End Get
            Set
                Me.clearanceBrokerageFieldSpecified = value
            End Set
        End Property
        
        Public Property CustomsOptions() As CustomsOptionDetail
            Get
                Return Me.customsOptionsField
            End Get
            Set
                Me.customsOptionsField = value
            End Set
        End Property
        
        Public Property ImporterOfRecord() As Party
            Get
                Return Me.importerOfRecordField
            End Get
            Set
                Me.importerOfRecordField = value
            End Set
        End Property
        
        Public Property RecipientCustomsId() As RecipientCustomsId
            Get
                Return Me.recipientCustomsIdField
            End Get
            Set
                Me.recipientCustomsIdField = value
            End Set
        End Property
        
        Public Property DutiesPayment() As Payment
            Get
                Return Me.dutiesPaymentField
            End Get
            Set
                Me.dutiesPaymentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DocumentContent is sent only while DocumentContentSpecified is True.
        ''' </summary>
        Public Property DocumentContent() As InternationalDocumentContentType
            Get
                Return Me.documentContentField
            End Get
            Set
                Me.documentContentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DocumentContentSpecified() As Boolean
            Get
                Return Me.documentContentFieldSpecified
            End Get
            Set
                Me.documentContentFieldSpecified = value
            End Set
        End Property
        
        Public Property CustomsValue() As Money
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FreightOnValue is sent only while FreightOnValueSpecified is True.
        ''' </summary>
        Public Property FreightOnValue() As FreightOnValueType
            Get
                Return Me.freightOnValueField
            End Get
            Set
                Me.freightOnValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FreightOnValueSpecified() As Boolean
            Get
                Return Me.freightOnValueFieldSpecified
            End Get
            Set
                Me.freightOnValueFieldSpecified = value
            End Set
        End Property
        
        Public Property InsuranceCharges() As Money
            Get
                Return Me.insuranceChargesField
            End Get
            Set
                Me.insuranceChargesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with ClassProvidedByCustomer, the Specified flag separates "not stated" from an
        ''' explicit false.
        ''' </summary>
        Public Property PartiesToTransactionAreRelated() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedField
            End Get
            Set
                Me.partiesToTransactionAreRelatedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PartiesToTransactionAreRelatedSpecified() As Boolean
            Get
                Return Me.partiesToTransactionAreRelatedFieldSpecified
            End Get
            Set
                Me.partiesToTransactionAreRelatedFieldSpecified = value
            End Set
        End Property
        
        Public Property CommercialInvoice() As CommercialInvoice
            Get
                Return Me.commercialInvoiceField
            End Get
            Set
                Me.commercialInvoiceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One Commodities element is written per item, in array order. The getter returns the
        ''' stored array, not a copy.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Commodities")>  _
        Public Property Commodities() As Commodity()
            Get
                Return Me.commoditiesField
            End Get
            Set
                Me.commoditiesField = value
            End Set
        End Property
        
        Public Property ExportDetail() As ExportDetail
            Get
                Return Me.exportDetailField
            End Get
            Set
                Me.exportDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An enum array has no Specified flag, so every item is written as its own
        ''' RegulatoryControls element. An integer cast into RegulatoryControlType that is not a
        ''' defined member makes serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RegulatoryControls")>  _
        Public Property RegulatoryControls() As RegulatoryControlType()
            Get
                Return Me.regulatoryControlsField
            End Get
            Set
                Me.regulatoryControlsField = value
            End Set
        End Property
        
        Public Property DeclarationStatementDetail() As CustomsDeclarationStatementDetail
            Get
                Return Me.declarationStatementDetailField
            End Get
            Set
                Me.declarationStatementDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomsDeclarationStatementType
        
        NAFTA_LOW_VALUE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomsRoleType
        
        EXPORTER
        
        IMPORTER
        
        LEGAL_AGENT
        
        PRODUCER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DangerousGoodsAccessibilityType
        
        ACCESSIBLE
        
        INACCESSIBLE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DangerousGoodsPackingOptionType
        
        OVERPACK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DayOfWeekType
        
        ''' <summary>
        ''' Members are in alphabetical order, so the numbers do not line up with System.DayOfWeek.
        ''' Casting DayOfWeek.Friday (5) gives TUE, and Sunday (0) gives FRI. Convert by name
        ''' instead.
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DestinationControlStatementType
        
        DEPARTMENT_OF_COMMERCE
        
        DEPARTMENT_OF_STATE
    End Enum
    
    ''' <summary>
    ''' Length, width and height in one unit. The three numbers are strings carrying whole
    ''' non-negative values, and Units applies to all three.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Dimensions
        
        Private lengthField As String
        
        Private widthField As String
        
        Private heightField As String
        
        Private unitsField As LinearUnits
        
        ''' <summary>
        ''' Length, Width and Height follow the same digits-only rule as TotalHandlingUnits. Each
        ''' one is dropped on its own when Nothing, so a partly filled Dimensions is sent exactly as
        ''' given.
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
        
        ''' <summary>
        ''' Units has no Specified flag, so it is written on every Dimensions, even one with no
        ''' lengths set. If it is never assigned, it carries the enum's zero value rather than being
        ''' left out.
        ''' </summary>
        Public Property Units() As LinearUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DocTabContentType
        
        BARCODED
        
        CUSTOM
        
        MINIMUM
        
        STANDARD
        
        ''' <summary>
        ''' ZONE001 is sent exactly as spelled, zeros included.
        ''' </summary>
        ZONE001
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DocTabZoneJustificationType
        
        ''' <summary>
        ''' LEFT is 0, so an unset justification reads as LEFT.
        ''' </summary>
        LEFT
        
        RIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DocumentFormatOptionType
        
        ''' <summary>
        ''' This is a different type from EmailOptionType even though both have a member with this
        ''' name. Here it is 0, but in EmailOptionType it is 1. An integer cast between the two
        ''' types gives SUPPRESS_ACCESS_EMAILS.
        ''' </summary>
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum DropoffType
        
        BUSINESS_SERVICE_CENTER
        
        DROP_BOX
        
        REGULAR_PICKUP
        
        REQUEST_COURIER
        
        ''' <summary>
        ''' The brackets only escape the identifier. The value is written as STATION.
        ''' </summary>
        [STATION]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EMailNotificationAggregationType
        
        PER_PACKAGE
        
        PER_SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EMailNotificationEventType
        
        ON_DELIVERY
        
        ON_EXCEPTION
        
        ON_SHIPMENT
        
        ON_TENDER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EMailNotificationFormatType
        
        HTML
        
        TEXT
        
        WIRELESS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EMailNotificationRecipientType
        
        BROKER
        
        OTHER
        
        RECIPIENT
        
        SHIPPER
        
        THIRD_PARTY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EdtRequestType
        
        ''' <summary>
        ''' ALL is 0, so a field left unset asks for ALL rather than NONE.
        ''' </summary>
        ALL
        
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EdtTaxType
        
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum EmailOptionType
        
        SUPPRESS_ACCESS_EMAILS
        
        ''' <summary>
        ''' This is 1 here but 0 in DocumentFormatOptionType. Convert between the two by name, not
        ''' by number.
        ''' </summary>
        SUPPRESS_ADDITIONAL_LANGUAGES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightBaseChargeCalculationType
        
        BEYOND
        
        LINE_ITEMS
        
        UNIT_PRICING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightChargeBasisType
        
        ''' <summary>
        ''' CWT is 0 and is the unset value.
        ''' </summary>
        CWT
        
        FLAT
        
        MINIMUM
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightClassType
        
        ''' <summary>
        ''' Declaration order follows the digits in the names, with zero padding keeping them
        ''' aligned. The numbers therefore rise with them, from CLASS_050 = 0 to CLASS_500 = 17, and
        ''' comparing values compares along that order.
        ''' </summary>
        CLASS_050
        
        CLASS_055
        
        CLASS_060
        
        CLASS_065
        
        CLASS_070
        
        ''' <summary>
        ''' There is no XmlEnum here, so the text on the wire is CLASS_077_5 exactly, unlike the
        ''' dotted LabelStockType names.
        ''' </summary>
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightCollectTermsType
        
        ''' <summary>
        ''' NON_RECOURSE_SHIPPER_SIGNED is 0. An unset field therefore carries it rather than
        ''' STANDARD.
        ''' </summary>
        NON_RECOURSE_SHIPPER_SIGNED
        
        ''' <summary>
        ''' The brackets only escape the name. It is written as STANDARD.
        ''' </summary>
        [STANDARD]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightGuaranteeType
        
        GUARANTEED_DATE
        
        GUARANTEED_MORNING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightRateQuoteType
        
        ''' <summary>
        ''' AUTOMATED is 0 and is the unset value.
        ''' </summary>
        AUTOMATED
        
        MANUAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightShipmentRoleType
        
        ''' <summary>
        ''' CONSIGNEE is 0, so an unset role reads as CONSIGNEE.
        ''' </summary>
        CONSIGNEE
        
        SHIPPER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum GroundDeliveryEligibilityType
        
        ALTERNATE_DAY_SERVICE
        
        CARTAGE_AGENT_DELIVERY
        
        SATURDAY_DELIVERY
        
        USPS_DELIVERY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityAttributeType
        
        NOT_SUBJECT_TO_REGULATIONS
        
        PLACARDED_VEHICLE_REQUIRED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityDescriptionProcessingOptionType
        
        INCLUDE_SPECIAL_PROVISIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityLabelTextOptionType
        
        ''' <summary>
        ''' APPEND is 0, so an unset option reads as APPEND rather than STANDARD.
        ''' </summary>
        APPEND
        
        OVERRIDE
        
        ''' <summary>
        ''' The brackets only escape the name. The member is written as STANDARD.
        ''' </summary>
        [STANDARD]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityOptionType
        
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityPackingGroupType
        
        ''' <summary>
        ''' Default is a Visual Basic keyword, so the brackets are needed. This member is 0, so an
        ''' unset packing group comes out as DEFAULT on the wire.
        ''' </summary>
        [DEFAULT]
        
        ''' <summary>
        ''' I, II and III are 1, 2 and 3. Their numbers match the Roman numerals only because
        ''' DEFAULT takes 0.
        ''' </summary>
        I
        
        II
        
        III
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityQuantityType
        
        ''' <summary>
        ''' GROSS is 0 and is what an unset quantity type carries.
        ''' </summary>
        GROSS
        
        NET
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousCommodityRegulationType
        
        ''' <summary>
        ''' ADR is 0, so an unset regulation type reads as ADR.
        ''' </summary>
        ADR
        
        DOT
        
        IATA
        
        ORMD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HazardousContainerPackingType
        
        ALL_PACKED_IN_ONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum HomeDeliveryPremiumType
        
        APPOINTMENT
        
        DATE_CERTAIN
        
        EVENING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum InternationalControlledExportType
        
        ''' <summary>
        ''' DEA_036 keeps its leading zero as written, because the member name is the text sent.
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelFormatType
        
        ''' <summary>
        ''' COMMON2D has no underscore, unlike BinaryBarcodeType.COMMON_2D. The two texts differ on
        ''' the wire.
        ''' </summary>
        COMMON2D
        
        FEDEX_FREIGHT_STRAIGHT_BILL_OF_LADING
        
        LABEL_DATA_ONLY
        
        VICS_BILL_OF_LADING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelMaskableDataType
        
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelOrderType
        
        ''' <summary>
        ''' SHIPPING_LABEL_FIRST is 0 and is the unset order.
        ''' </summary>
        SHIPPING_LABEL_FIRST
        
        SHIPPING_LABEL_LAST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelPrintingOrientationType
        
        ''' <summary>
        ''' BOTTOM_EDGE_OF_TEXT_FIRST is 0, so an unset orientation reads as that, not
        ''' TOP_EDGE_OF_TEXT_FIRST.
        ''' </summary>
        BOTTOM_EDGE_OF_TEXT_FIRST
        
        TOP_EDGE_OF_TEXT_FIRST
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelRotationType
        
        ''' <summary>
        ''' LEFT is 0 and NONE is 1. A field never set therefore asks for a LEFT rotation rather
        ''' than NONE.
        ''' </summary>
        LEFT
        
        ''' <summary>
        ''' The brackets only escape the name. It is still written as NONE.
        ''' </summary>
        [NONE]
        
        RIGHT
        
        UPSIDE_DOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LabelStockType
        
        ''' <summary>
        ''' A dot cannot appear in a Visual Basic identifier. Members whose wire text has a dot
        ''' therefore use a dot-free name plus XmlEnum carrying the real text. PAPER_4X6 is 0 and is
        ''' the unset stock.
        ''' </summary>
        PAPER_4X6
        
        PAPER_4X8
        
        PAPER_4X9
        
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
        ''' For the XmlEnum members above, the attribute text is what gets sent and read. Renaming
        ''' the identifier is invisible on the wire, but editing the attribute string changes the
        ''' value.
        ''' </summary>
        PAPER_LETTER
        
        ''' <summary>
        ''' STOCK_4X6 and PAPER_4X6 are separate members and separate wire values.
        ''' </summary>
        STOCK_4X6
        
        '''<remarks/>
        <XmlEnum("STOCK_4X6.75_LEADING_DOC_TAB")>  _
        STOCK_4X675_LEADING_DOC_TAB
        
        '''<remarks/>
        <XmlEnum("STOCK_4X6.75_TRAILING_DOC_TAB")>  _
        STOCK_4X675_TRAILING_DOC_TAB
        
        STOCK_4X8
        
        ''' <summary>
        ''' No XmlEnum is needed here because the name has no dot. Compare the 4X6.75 members just
        ''' above.
        ''' </summary>
        STOCK_4X9_LEADING_DOC_TAB
        
        STOCK_4X9_TRAILING_DOC_TAB
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum LiabilityCoverageType
        
        ''' <summary>
        ''' New is a Visual Basic keyword, hence the brackets. The member is 0 and is written as
        ''' NEW.
        ''' </summary>
        [NEW]
        
        USED_OR_RECONDITIONED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum MinimumChargeType
        
        ''' <summary>
        ''' CUSTOMER is 0 and is the unset value.
        ''' </summary>
        CUSTOMER
        
        CUSTOMER_FREIGHT_WEIGHT
        
        EARNED_DISCOUNT
        
        MIXED
        
        RATE_SCALE
    End Enum
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class Money
        
        ''' <summary>
        ''' Currency is a plain string. If it is left Nothing its element is omitted, while Amount
        ''' is still written.
        ''' </summary>
        Private currencyField As String
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so every Money object writes an Amount. An Amount of 0
        ''' cannot be told apart from one never assigned.
        ''' </summary>
        Private amountField As Decimal
        
        '''<remarks/>
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaNetCostMethodCode
        
        ''' <summary>
        ''' NC is 0 and NO is 1. Both texts are sent exactly as the member names.
        ''' </summary>
        NC
        
        NO
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaPreferenceCriterionCode
        
        ''' <summary>
        ''' The single letters are the wire text. A is 0 and is the unset value.
        ''' </summary>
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaProducerDeterminationCode
        
        ''' <summary>
        ''' NO_1 is 0 and YES is 3. An unset field therefore carries NO_1.
        ''' </summary>
        NO_1
        
        NO_2
        
        NO_3
        
        YES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class Payment
        
        ''' <summary>
        ''' PaymentType has no Specified flag and is always written. Payor is left out when Nothing.
        ''' </summary>
        Private paymentTypeField As PaymentType
        
        Private payorField As Payor
        
        '''<remarks/>
        Public Property PaymentType() As PaymentType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Payor() As Payor
            Get
                Return Me.payorField
            End Get
            Set
                Me.payorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class PickupDetail
        
        ''' <summary>
        ''' ReadyDateTime and LatestPickupDateTime carry no DataType, so they go out as xs:dateTime
        ''' with the time of day. The offset follows DateTime.Kind: Utc writes a trailing Z, Local
        ''' writes the machine's offset such as -05:00, and Unspecified writes no offset.
        ''' </summary>
        Private readyDateTimeField As Date
        
        ''' <summary>
        ''' Each Date here is sent only while its Specified flag is True. Otherwise the default Date
        ''' value would be the only thing that could be sent for an unset pickup time.
        ''' </summary>
        Private readyDateTimeFieldSpecified As Boolean
        
        Private latestPickupDateTimeField As Date
        
        Private latestPickupDateTimeFieldSpecified As Boolean
        
        Private courierInstructionsField As String
        
        ''' <summary>
        ''' RequestType and RequestSource are enums, so they too are left out unless their Specified
        ''' flag is set.
        ''' </summary>
        Private requestTypeField As PickupRequestType
        
        Private requestTypeFieldSpecified As Boolean
        
        Private requestSourceField As PickupRequestSourceType
        
        Private requestSourceFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property ReadyDateTime() As Date
            Get
                Return Me.readyDateTimeField
            End Get
            Set
                ' Setting ReadyDateTime does not set ReadyDateTimeSpecified.
                Me.readyDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReadyDateTimeSpecified() As Boolean
            Get
                Return Me.readyDateTimeFieldSpecified
            End Get
            Set
                Me.readyDateTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LatestPickupDateTime() As Date
            Get
                Return Me.latestPickupDateTimeField
            End Get
            Set
                ' Setting LatestPickupDateTime does not set LatestPickupDateTimeSpecified.
                Me.latestPickupDateTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LatestPickupDateTimeSpecified() As Boolean
            Get
                Return Me.latestPickupDateTimeFieldSpecified
            End Get
            Set
                Me.latestPickupDateTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CourierInstructions() As String
            Get
                Return Me.courierInstructionsField
            End Get
            Set
                Me.courierInstructionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestType() As PickupRequestType
            Get
                Return Me.requestTypeField
            End Get
            Set
                Me.requestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTypeSpecified() As Boolean
            Get
                Return Me.requestTypeFieldSpecified
            End Get
            Set
                Me.requestTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestSource() As PickupRequestSourceType
            Get
                Return Me.requestSourceField
            End Get
            Set
                Me.requestSourceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestSourceSpecified() As Boolean
            Get
                Return Me.requestSourceFieldSpecified
            End Get
            Set
                Me.requestSourceFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RatedWeightMethod
        
        '''<remarks/>
        ACTUAL
        
        '''<remarks/>
        AVERAGE_PACKAGE_WEIGHT_MINIMUM
        
        '''<remarks/>
        BALLOON
        
        '''<remarks/>
        DEFAULT_WEIGHT_APPLIED
        
        '''<remarks/>
        [DIM]
        
        '''<remarks/>
        FREIGHT_MINIMUM
        
        '''<remarks/>
        MIXED
        
        '''<remarks/>
        OVERSIZE
        
        '''<remarks/>
        OVERSIZE_1
        
        '''<remarks/>
        OVERSIZE_2
        
        '''<remarks/>
        OVERSIZE_3
        
        '''<remarks/>
        PACKAGING_MINIMUM
        
        '''<remarks/>
        WEIGHT_BREAK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RebateType
        
        '''<remarks/>
        BONUS
        
        '''<remarks/>
        EARNED
        
        '''<remarks/>
        OTHER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RecommendedDocumentType
        
        '''<remarks/>
        ANTIQUE_STATEMENT_EUROPEAN_UNION
        
        '''<remarks/>
        ANTIQUE_STATEMENT_UNITED_STATES
        
        '''<remarks/>
        ASSEMBLER_DECLARATION
        
        '''<remarks/>
        BEARING_WORKSHEET
        
        '''<remarks/>
        CERTIFICATE_OF_SHIPMENTS_TO_SYRIA
        
        '''<remarks/>
        COMMERCIAL_INVOICE_FOR_THE_CARIBBEAN_COMMON_MARKET
        
        '''<remarks/>
        CONIFEROUS_SOLID_WOOD_PACKAGING_MATERIAL_TO_THE_PEOPLES_REPUBLIC_OF_CHINA
        
        '''<remarks/>
        DECLARATION_FOR_FREE_ENTRY_OF_RETURNED_AMERICAN_PRODUCTS
        
        '''<remarks/>
        DECLARATION_OF_BIOLOGICAL_STANDARDS
        
        '''<remarks/>
        DECLARATION_OF_IMPORTED_ELECTRONIC_PRODUCTS_SUBJECT_TO_RADIATION_CONTROL_STANDARD
        
        '''<remarks/>
        ELECTRONIC_INTEGRATED_CIRCUIT_WORKSHEET
        
        '''<remarks/>
        FILM_AND_VIDEO_CERTIFICATE
        
        '''<remarks/>
        INTERIM_FOOTWEAR_INVOICE
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_CANADA_ENGLISH
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_CANADA_FRENCH
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_SPANISH
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN_UNITED_STATES
        
        '''<remarks/>
        PACKING_LIST
        
        '''<remarks/>
        PRINTED_CIRCUIT_BOARD_WORKSHEET
        
        '''<remarks/>
        REPAIRED_WATCH_BREAKOUT_WORKSHEET
        
        '''<remarks/>
        STATEMENT_REGARDING_THE_IMPORT_OF_RADIO_FREQUENCY_DEVICES
        
        '''<remarks/>
        TOXIC_SUBSTANCES_CONTROL_ACT
        
        '''<remarks/>
        UNITED_STATES_CARIBBEAN_BASIN_TRADE_PARTNERSHIP_ACT_CERTIFICATE_OF_ORIGIN_NON_TEXTILES
        
        '''<remarks/>
        UNITED_STATES_CARIBBEAN_BASIN_TRADE_PARTNERSHIP_ACT_CERTIFICATE_OF_ORIGIN_TEXTILES
        
        '''<remarks/>
        UNITED_STATES_NEW_WATCH_WORKSHEET
        
        '''<remarks/>
        UNITED_STATES_WATCH_REPAIR_DECLARATION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RegulatoryLabelType
        
        '''<remarks/>
        ALCOHOL_SHIPMENT_LABEL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RelativeVerticalPositionType
        
        '''<remarks/>
        ABOVE
        
        '''<remarks/>
        BELOW
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RequestedShippingDocumentType
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        CUSTOMER_SPECIFIED_LABELS
        
        '''<remarks/>
        CUSTOM_PACKAGE_DOCUMENT
        
        '''<remarks/>
        CUSTOM_SHIPMENT_DOCUMENT
        
        '''<remarks/>
        DANGEROUS_GOODS_SHIPPERS_DECLARATION
        
        '''<remarks/>
        EXPORT_DECLARATION
        
        '''<remarks/>
        FREIGHT_ADDRESS_LABEL
        
        '''<remarks/>
        GENERAL_AGENCY_AGREEMENT
        
        '''<remarks/>
        LABEL
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        OP_900
        
        '''<remarks/>
        PRO_FORMA_INVOICE
        
        '''<remarks/>
        RETURN_INSTRUCTIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ReturnEMailAllowedSpecialServiceType
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ReturnType
        
        '''<remarks/>
        FEDEX_TAG
        
        '''<remarks/>
        PENDING
        
        '''<remarks/>
        PRINT_RETURN_LABEL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ReturnedRateType
        
        '''<remarks/>
        INCENTIVE
        
        '''<remarks/>
        PAYOR_ACCOUNT_PACKAGE
        
        '''<remarks/>
        PAYOR_ACCOUNT_SHIPMENT
        
        '''<remarks/>
        PAYOR_LIST_PACKAGE
        
        '''<remarks/>
        PAYOR_LIST_SHIPMENT
        
        '''<remarks/>
        PREFERRED_ACCOUNT_PACKAGE
        
        '''<remarks/>
        PREFERRED_ACCOUNT_SHIPMENT
        
        '''<remarks/>
        PREFERRED_LIST_PACKAGE
        
        '''<remarks/>
        PREFERRED_LIST_SHIPMENT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ReturnedShippingDocumentType
        
        '''<remarks/>
        AUXILIARY_LABEL
        
        '''<remarks/>
        CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        COD_AND_DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN_2_D_BARCODE
        
        '''<remarks/>
        COD_AND_DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN_LABEL
        
        '''<remarks/>
        COD_RETURN_2_D_BARCODE
        
        '''<remarks/>
        COD_RETURN_LABEL
        
        '''<remarks/>
        COMMERCIAL_INVOICE
        
        '''<remarks/>
        CUSTOM_PACKAGE_DOCUMENT
        
        '''<remarks/>
        CUSTOM_SHIPMENT_DOCUMENT
        
        '''<remarks/>
        DANGEROUS_GOODS_SHIPPERS_DECLARATION
        
        '''<remarks/>
        DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN_2_D_BARCODE
        
        '''<remarks/>
        DELIVERY_ON_INVOICE_ACCEPTANCE_RETURN_LABEL
        
        '''<remarks/>
        ETD_LABEL
        
        '''<remarks/>
        EXPORT_DECLARATION
        
        '''<remarks/>
        FREIGHT_ADDRESS_LABEL
        
        '''<remarks/>
        GENERAL_AGENCY_AGREEMENT
        
        '''<remarks/>
        GROUND_BARCODE
        
        '''<remarks/>
        NAFTA_CERTIFICATE_OF_ORIGIN
        
        '''<remarks/>
        OP_900
        
        '''<remarks/>
        OUTBOUND_2_D_BARCODE
        
        '''<remarks/>
        OUTBOUND_LABEL
        
        '''<remarks/>
        PRO_FORMA_INVOICE
        
        '''<remarks/>
        RECIPIENT_ADDRESS_BARCODE
        
        '''<remarks/>
        RECIPIENT_POSTAL_BARCODE
        
        '''<remarks/>
        RETURN_INSTRUCTIONS
        
        '''<remarks/>
        TERMS_AND_CONDITIONS
        
        '''<remarks/>
        USPS_BARCODE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RotationType
        
        '''<remarks/>
        LEFT
        
        '''<remarks/>
        NONE
        
        '''<remarks/>
        RIGHT
        
        '''<remarks/>
        UPSIDE_DOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum SecondaryBarcodeType
        
        '''<remarks/>
        COMMON_2D
        
        '''<remarks/>
        NONE
        
        '''<remarks/>
        SSCC_18
        
        '''<remarks/>
        USPS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ServiceType
        
        '''<remarks/>
        EUROPE_FIRST_INTERNATIONAL_PRIORITY
        
        '''<remarks/>
        FEDEX_1_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_2_DAY
        
        '''<remarks/>
        FEDEX_2_DAY_AM
        
        '''<remarks/>
        FEDEX_2_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_3_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_DISTANCE_DEFERRED
        
        '''<remarks/>
        FEDEX_EXPRESS_SAVER
        
        '''<remarks/>
        FEDEX_FIRST_FREIGHT
        
        '''<remarks/>
        FEDEX_FREIGHT_ECONOMY
        
        '''<remarks/>
        FEDEX_FREIGHT_PRIORITY
        
        '''<remarks/>
        FEDEX_GROUND
        
        '''<remarks/>
        FEDEX_NEXT_DAY_AFTERNOON
        
        '''<remarks/>
        FEDEX_NEXT_DAY_EARLY_MORNING
        
        '''<remarks/>
        FEDEX_NEXT_DAY_END_OF_DAY
        
        '''<remarks/>
        FEDEX_NEXT_DAY_FREIGHT
        
        '''<remarks/>
        FEDEX_NEXT_DAY_MID_MORNING
        
        '''<remarks/>
        FIRST_OVERNIGHT
        
        '''<remarks/>
        GROUND_HOME_DELIVERY
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY_FREIGHT
        
        '''<remarks/>
        INTERNATIONAL_FIRST
        
        '''<remarks/>
        INTERNATIONAL_PRIORITY
        
        '''<remarks/>
        INTERNATIONAL_PRIORITY_FREIGHT
        
        '''<remarks/>
        PRIORITY_OVERNIGHT
        
        '''<remarks/>
        SAME_DAY
        
        '''<remarks/>
        SAME_DAY_CITY
        
        '''<remarks/>
        SMART_POST
        
        '''<remarks/>
        STANDARD_OVERNIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShipmentSpecialServiceType
        
        '''<remarks/>
        BROKER_SELECT_OPTION
        
        '''<remarks/>
        CALL_BEFORE_DELIVERY
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        CUSTOM_DELIVERY_WINDOW
        
        '''<remarks/>
        DANGEROUS_GOODS
        
        '''<remarks/>
        DELIVERY_ON_INVOICE_ACCEPTANCE
        
        '''<remarks/>
        DO_NOT_BREAK_DOWN_PALLETS
        
        '''<remarks/>
        DO_NOT_STACK_PALLETS
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        EAST_COAST_SPECIAL
        
        '''<remarks/>
        ELECTRONIC_TRADE_DOCUMENTS
        
        '''<remarks/>
        EMAIL_NOTIFICATION
        
        '''<remarks/>
        EXTREME_LENGTH
        
        '''<remarks/>
        FEDEX_ONE_RATE
        
        '''<remarks/>
        FOOD
        
        '''<remarks/>
        FREIGHT_GUARANTEE
        
        '''<remarks/>
        FREIGHT_TO_COLLECT
        
        '''<remarks/>
        FUTURE_DAY_SHIPMENT
        
        '''<remarks/>
        HOLD_AT_LOCATION
        
        '''<remarks/>
        HOME_DELIVERY_PREMIUM
        
        '''<remarks/>
        INSIDE_DELIVERY
        
        '''<remarks/>
        INSIDE_PICKUP
        
        '''<remarks/>
        INTERNATIONAL_CONTROLLED_EXPORT_SERVICE
        
        '''<remarks/>
        INTERNATIONAL_TRAFFIC_IN_ARMS_REGULATIONS
        
        '''<remarks/>
        LIFTGATE_DELIVERY
        
        '''<remarks/>
        LIFTGATE_PICKUP
        
        '''<remarks/>
        LIMITED_ACCESS_DELIVERY
        
        '''<remarks/>
        LIMITED_ACCESS_PICKUP
        
        '''<remarks/>
        PENDING_SHIPMENT
        
        '''<remarks/>
        PHARMACY_DELIVERY
        
        '''<remarks/>
        POISON
        
        '''<remarks/>
        PROTECTION_FROM_FREEZING
        
        '''<remarks/>
        RETURNS_CLEARANCE
        
        '''<remarks/>
        RETURN_SHIPMENT
        
        '''<remarks/>
        SATURDAY_DELIVERY
        
        '''<remarks/>
        SATURDAY_PICKUP
        
        '''<remarks/>
        TOP_LOAD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShippingDocumentDispositionType
        
        '''<remarks/>
        CONFIRMED
        
        '''<remarks/>
        DEFERRED_RETURNED
        
        '''<remarks/>
        DEFERRED_STORED
        
        '''<remarks/>
        EMAILED
        
        '''<remarks/>
        QUEUED
        
        '''<remarks/>
        RETURNED
        
        '''<remarks/>
        STORED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShippingDocumentEMailGroupingType
        
        '''<remarks/>
        BY_RECIPIENT
        
        '''<remarks/>
        NONE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShippingDocumentGroupingType
        
        '''<remarks/>
        CONSOLIDATED_BY_DOCUMENT_TYPE
        
        '''<remarks/>
        INDIVIDUAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShippingDocumentSpecification

        ''' <summary>
        ''' Requested document types go out as repeated ShippingDocumentTypes elements. Each detail
        ''' object below is written only when it is not Nothing, and nothing in this class links a
        ''' listed type to its detail.
        ''' </summary>
        Private shippingDocumentTypesField() As RequestedShippingDocumentType

        Private certificateOfOriginField As CertificateOfOriginDetail

        Private commercialInvoiceDetailField As CommercialInvoiceDetail

        ''' <summary>
        ''' Package and shipment custom documents share the CustomDocumentDetail type but go to
        ''' differently named elements. Assigning an array to the wrong property sends it under the
        ''' wrong element.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class SmartPostShipmentDetail
        
        ''' <summary>
        ''' ProcessingOptionsRequested carries only XmlArrayItemAttribute, so it is wrapped. It is
        ''' written as one ProcessingOptionsRequested element holding one Options element per entry.
        ''' </summary>
        Private processingOptionsRequestedField() As SmartPostShipmentProcessingOptionType
        
        ''' <summary>
        ''' Indicia and AncillaryEndorsement are enums and are written only while their Specified
        ''' flags are True.
        ''' </summary>
        Private indiciaField As SmartPostIndiciaType
        
        Private indiciaFieldSpecified As Boolean
        
        Private ancillaryEndorsementField As SmartPostAncillaryEndorsementType
        
        Private ancillaryEndorsementFieldSpecified As Boolean
        
        ''' <summary>
        ''' HubId and CustomerManifestId are written whenever they are not Nothing; this class puts
        ''' no format on them.
        ''' </summary>
        Private hubIdField As String
        
        Private customerManifestIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property ProcessingOptionsRequested() As SmartPostShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsRequestedField
            End Get
            Set
                Me.processingOptionsRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Indicia() As SmartPostIndiciaType
            Get
                Return Me.indiciaField
            End Get
            Set
                ' Setting Indicia does not set IndiciaSpecified.
                Me.indiciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IndiciaSpecified() As Boolean
            Get
                Return Me.indiciaFieldSpecified
            End Get
            Set
                Me.indiciaFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AncillaryEndorsement() As SmartPostAncillaryEndorsementType
            Get
                Return Me.ancillaryEndorsementField
            End Get
            Set
                ' Setting AncillaryEndorsement does not set AncillaryEndorsementSpecified.
                Me.ancillaryEndorsementField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AncillaryEndorsementSpecified() As Boolean
            Get
                Return Me.ancillaryEndorsementFieldSpecified
            End Get
            Set
                Me.ancillaryEndorsementFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HubId() As String
            Get
                Return Me.hubIdField
            End Get
            Set
                Me.hubIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerManifestId() As String
            Get
                Return Me.customerManifestIdField
            End Get
            Set
                Me.customerManifestIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class Weight
        
        ''' <summary>
        ''' Units has no Specified flag and is always written, as the enum default if not set.
        ''' </summary>
        Private unitsField As WeightUnits
        
        ''' <summary>
        ''' Value is always written too, so a Weight with only Units assigned sends a Value of 0.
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
    
    ''' <summary>
    ''' A broker and the kind of brokerage it handles. With TypeSpecified False, the broker is sent
    ''' without a type.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BrokerDetail
        
        Private typeField As BrokerType
        
        Private typeFieldSpecified As Boolean
        
        Private brokerField As Party
        
        Public Property Type() As BrokerType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Broker() As Party
            Get
                Return Me.brokerField
            End Get
            Set
                Me.brokerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CertificateOfOriginDetail

        ''' <summary>
        ''' This class names its format property DocumentFormat, while CommercialInvoiceDetail names
        ''' it Format. The element names differ in the same way.
        ''' </summary>
        Private documentFormatField As ShippingDocumentFormat

        ''' <summary>
        ''' Each usage becomes its own CustomerImageUsages element, with no wrapper.
        ''' </summary>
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ClearanceBrokerageType
        
        BROKER_INCLUSIVE
        
        BROKER_INCLUSIVE_NON_RESIDENT_IMPORTER
        
        BROKER_SELECT
        
        BROKER_SELECT_NON_RESIDENT_IMPORTER
        
        BROKER_UNASSIGNED
    End Enum
    
    ''' <summary>
    ''' Commercial invoice data. Money members are sent whenever they are not Nothing, and Purpose
    ''' and the tax charge type need their Specified flags. Nothing here checks the amounts against
    ''' each other or against the customs value.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CommercialInvoice
        
        Private commentsField() As String
        
        Private freightChargeField As Money
        
        Private taxesOrMiscellaneousChargeField As Money
        
        Private taxesOrMiscellaneousChargeTypeField As TaxesOrMiscellaneousChargeType
        
        Private taxesOrMiscellaneousChargeTypeFieldSpecified As Boolean
        
        Private packingCostsField As Money
        
        Private handlingCostsField As Money
        
        Private specialInstructionsField As String
        
        Private declarationStatementField As String
        
        Private paymentTermsField As String
        
        Private purposeField As PurposeOfShipmentType
        
        Private purposeFieldSpecified As Boolean
        
        Private customerReferencesField() As CustomerReference
        
        Private originatorNameField As String
        
        Private termsOfSaleField As String
        
        ''' <summary>
        ''' Each string becomes its own Comments element, in array order. Nothing or an empty array
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Comments")>  _
        Public Property Comments() As String()
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        Public Property FreightCharge() As Money
            Get
                Return Me.freightChargeField
            End Get
            Set
                Me.freightChargeField = value
            End Set
        End Property
        
        Public Property TaxesOrMiscellaneousCharge() As Money
            Get
                Return Me.taxesOrMiscellaneousChargeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is sent only while TaxesOrMiscellaneousChargeTypeSpecified is True.
        ''' TaxesOrMiscellaneousCharge is sent whenever it is not Nothing, whether or not this type
        ''' is given.
        ''' </summary>
        Public Property TaxesOrMiscellaneousChargeType() As TaxesOrMiscellaneousChargeType
            Get
                Return Me.taxesOrMiscellaneousChargeTypeField
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TaxesOrMiscellaneousChargeTypeSpecified() As Boolean
            Get
                Return Me.taxesOrMiscellaneousChargeTypeFieldSpecified
            End Get
            Set
                Me.taxesOrMiscellaneousChargeTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property PackingCosts() As Money
            Get
                Return Me.packingCostsField
            End Get
            Set
                Me.packingCostsField = value
            End Set
        End Property
        
        Public Property HandlingCosts() As Money
            Get
                Return Me.handlingCostsField
            End Get
            Set
                Me.handlingCostsField = value
            End Set
        End Property
        
        Public Property SpecialInstructions() As String
            Get
                Return Me.specialInstructionsField
            End Get
            Set
                Me.specialInstructionsField = value
            End Set
        End Property
        
        Public Property DeclarationStatement() As String
            Get
                Return Me.declarationStatementField
            End Get
            Set
                Me.declarationStatementField = value
            End Set
        End Property
        
        Public Property PaymentTerms() As String
            Get
                Return Me.paymentTermsField
            End Get
            Set
                Me.paymentTermsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Purpose is sent only while PurposeSpecified is True.
        ''' </summary>
        Public Property Purpose() As PurposeOfShipmentType
            Get
                Return Me.purposeField
            End Get
            Set
                Me.purposeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PurposeSpecified() As Boolean
            Get
                Return Me.purposeFieldSpecified
            End Get
            Set
                Me.purposeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' One CustomerReferences element is written per item, in array order. The getter returns
        ''' the stored array, not a copy.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property
        
        Public Property OriginatorName() As String
            Get
                Return Me.originatorNameField
            End Get
            Set
                Me.originatorNameField = value
            End Set
        End Property
        
        Public Property TermsOfSale() As String
            Get
                Return Me.termsOfSaleField
            End Get
            Set
                Me.termsOfSaleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CommercialInvoiceDetail

        ''' <summary>
        ''' Same content as CertificateOfOriginDetail, but the format element here is named Format.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CustomDocumentDetail

        ''' <summary>
        ''' Describes one custom document. Its layout can come from CustomContent, which reuses
        ''' CustomLabelDetail and so follows the same list and coordinate rules.
        ''' </summary>
        Private formatField As ShippingDocumentFormat

        Private labelPrintingOrientationField As LabelPrintingOrientationType

        ''' <summary>
        ''' LabelPrintingOrientation is written only while this flag is True.
        ''' </summary>
        Private labelPrintingOrientationFieldSpecified As Boolean

        Private labelRotationField As LabelRotationType

        ''' <summary>
        ''' LabelRotation is written only while this flag is True.
        ''' </summary>
        Private labelRotationFieldSpecified As Boolean

        Private specificationIdField As String

        Private customDocumentIdentifierField As String

        Private docTabContentField As DocTabContent

        ''' <summary>
        ''' CustomContent is left out when Nothing.
        ''' </summary>
        Private customContentField As CustomLabelDetail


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
    
    ''' <summary>
    ''' A customs option and free text describing it. Type is sent only while TypeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomsOptionDetail
        
        Private typeField As CustomsOptionType
        
        Private typeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Public Property Type() As CustomsOptionType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds only a document format and image usages. It follows the same serialization rules:
    ''' declaration order sets element order, and an empty or Nothing image array writes nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class DangerousGoodsShippersDeclarationDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ExportDeclarationDetail

        ''' <summary>
        ''' Same shape as CertificateOfOriginDetail, with the format element also named
        ''' DocumentFormat.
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
    
    ''' <summary>
    ''' Label settings for freight address labels. The two enum properties each depend on their
    ''' Specified flag. Copies, DocTabContent and CustomContent are reference types, written
    ''' whenever they are not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class FreightAddressLabelDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private copiesField As String
        
        Private startingPositionField As PageQuadrantType
        
        Private startingPositionFieldSpecified As Boolean
        
        Private docTabContentField As DocTabContent
        
        Private customContentPositionField As RelativeVerticalPositionType
        
        Private customContentPositionFieldSpecified As Boolean
        
        Private customContentField As CustomLabelDetail
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The schema type nonNegativeInteger has no upper bound, so the count is carried as text
        ''' rather than as Integer. It should hold plain digits such as "2". This class stores any
        ''' string unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Copies() As String
            Get
                Return Me.copiesField
            End Get
            Set
                Me.copiesField = value
            End Set
        End Property
        
        Public Property StartingPosition() As PageQuadrantType
            Get
                Return Me.startingPositionField
            End Get
            Set
                Me.startingPositionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' StartingPosition is sent only while this is True. If it is left False, the service never
        ''' sees the position, even if one was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StartingPositionSpecified() As Boolean
            Get
                Return Me.startingPositionFieldSpecified
            End Get
            Set
                Me.startingPositionFieldSpecified = Value
            End Set
        End Property
        
        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set
                Me.docTabContentField = value
            End Set
        End Property
        
        Public Property CustomContentPosition() As RelativeVerticalPositionType
            Get
                Return Me.customContentPositionField
            End Get
            Set
                Me.customContentPositionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether CustomContentPosition is sent. It does not affect CustomContent, which
        ''' is written whenever it is not Nothing, so content can go out with no position.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomContentPositionSpecified() As Boolean
            Get
                Return Me.customContentPositionFieldSpecified
            End Get
            Set
                Me.customContentPositionFieldSpecified = Value
            End Set
        End Property
        
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set
                Me.customContentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum FreightOnValueType
        
        ''' <summary>
        ''' CARRIER_RISK is 0 and is what an unset field holds.
        ''' </summary>
        CARRIER_RISK
        
        OWN_RISK
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GeneralAgencyAgreementDetail

        ''' <summary>
        ''' Holds only the document format. If Format is Nothing, an empty
        ''' GeneralAgencyAgreementDetail element is written.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum InternationalDocumentContentType
        
        ''' <summary>
        ''' DERIVED is 0 and is the unset value.
        ''' </summary>
        DERIVED
        
        DOCUMENTS_ONLY
        
        NON_DOCUMENTS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class Measure
        
        ''' <summary>
        ''' Measure is one extra quantity for a commodity. Quantity is written with invariant
        ''' culture, so 2.5 goes out as "2.5" on any machine.
        ''' </summary>
        Private quantityField As Decimal
        
        ''' <summary>
        ''' With QuantitySpecified False only Units is written, and a Measure with Units Nothing as
        ''' well becomes an empty element.
        ''' </summary>
        Private quantityFieldSpecified As Boolean
        
        Private unitsField As String
        
        '''<remarks/>
        Public Property Quantity() As Decimal
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property QuantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class NaftaCertificateOfOriginDetail

        Private formatField As ShippingDocumentFormat

        ''' <summary>
        ''' BlanketPeriod and SignatureContact are each left out when Nothing.
        ''' </summary>
        Private blanketPeriodField As DateRange

        Private importerSpecificationField As NaftaImporterSpecificationType

        ''' <summary>
        ''' ImporterSpecification is written only while this flag is True.
        ''' </summary>
        Private importerSpecificationFieldSpecified As Boolean

        Private signatureContactField As Contact

        Private producerSpecificationField As NaftaProducerSpecificationType

        ''' <summary>
        ''' ProducerSpecification is written only while this flag is True.
        ''' </summary>
        Private producerSpecificationFieldSpecified As Boolean

        ''' <summary>
        ''' Each producer becomes its own Producers element, with no wrapper.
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
    
    ''' <summary>
    ''' XmlSerializer writes each public read/write property as a child element in declaration
    ''' order. Reordering the properties changes the element order the service receives. Elements
    ''' are qualified with the namespace URI in XmlType, not with the Visual Basic namespace, so
    ''' changing that URI changes every element name the service sees.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class Op900Detail
        
        Private formatField As ShippingDocumentFormat
        
        Private referenceField As CustomerReferenceType
        
        Private referenceFieldSpecified As Boolean
        
        Private customerImageUsagesField() As CustomerImageUsage
        
        Private signatureNameField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        Public Property Reference() As CustomerReferenceType
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceSpecified() As Boolean
            Get
                Return Me.referenceFieldSpecified
            End Get
            Set
                Me.referenceFieldSpecified = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as one CustomerImageUsages element per array item, side by side, with no
        ''' wrapping parent element. An array that is Nothing or has no items produces no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerImageUsages")>  _
        Public Property CustomerImageUsages() As CustomerImageUsage()
            Get
                Return Me.customerImageUsagesField
            End Get
            Set
                Me.customerImageUsagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A SignatureName of Nothing leaves the element out. An empty string still writes an empty
        ''' element.
        ''' </summary>
        Public Property SignatureName() As String
            Get
                Return Me.signatureNameField
            End Get
            Set
                Me.signatureNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class Payor
        
        ''' <summary>
        ''' ResponsibleParty is a full Party. Its AccountNumber is set apart from
        ''' Shipper.AccountNumber, even when both hold the same number.
        ''' </summary>
        Private responsiblePartyField As Party
        
        '''<remarks/>
        Public Property ResponsibleParty() As Party
            Get
                Return Me.responsiblePartyField
            End Get
            Set
                Me.responsiblePartyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A recipient's customs identifier. Value is sent as plain text, and Type only while
    ''' TypeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RecipientCustomsId
        
        Private typeField As RecipientCustomsIdType
        
        Private typeFieldSpecified As Boolean
        
        Private valueField As String
        
        Public Property Type() As RecipientCustomsIdType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RegulatoryControlType
        
        '''<remarks/>
        EU_CIRCULATION
        
        '''<remarks/>
        FOOD_OR_PERISHABLE
        
        '''<remarks/>
        NAFTA
        
        '''<remarks/>
        NOT_APPLICABLE_FOR_LOW_CUSTOMS_VALUE_EXCEPTION
    End Enum
    
    ''' <summary>
    ''' Format plus optional free text. CustomText is omitted when it is Nothing and written empty
    ''' when it is "".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")>  _
    Public Class ReturnInstructionsDetail
        
        Private formatField As ShippingDocumentFormat
        
        Private customTextField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        Public Property CustomText() As String
            Get
                Return Me.customTextField
            End Get
            Set
                Me.customTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute()>  _
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum CustomsOptionType
        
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaImporterSpecificationType
        
        ''' <summary>
        ''' IMPORTER_OF_RECORD is 0 and is the unset value. UNKNOWN is 2, not 0.
        ''' </summary>
        IMPORTER_OF_RECORD
        
        RECIPIENT
        
        UNKNOWN
        
        VARIOUS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class NaftaProducer

        ''' <summary>
        ''' Both members are optional and are left out when Nothing.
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
    <System.Xml.Serialization.XmlType([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NaftaProducerSpecificationType
        
        ''' <summary>
        ''' AVAILABLE_UPON_REQUEST is 0 and UNKNOWN is 4. An unset field therefore does not mean
        ''' UNKNOWN.
        ''' </summary>
        AVAILABLE_UPON_REQUEST
        
        MULTIPLE_SPECIFIED
        
        SAME
        
        SINGLE_SPECIFIED
        
        UNKNOWN
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")>  _
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RecipientCustomsIdType
        
        '''<remarks/>
        COMPANY
        
        '''<remarks/>
        INDIVIDUAL
        
        '''<remarks/>
        PASSPORT
    End Enum
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum NetExplosiveClassificationType
        
        '''<remarks/>
        NET_EXPLOSIVE_CONTENT
        
        '''<remarks/>
        NET_EXPLOSIVE_MASS
        
        '''<remarks/>
        NET_EXPLOSIVE_QUANTITY
        
        '''<remarks/>
        NET_EXPLOSIVE_WEIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum OversizeClassType
        
        '''<remarks/>
        OVERSIZE_1
        
        '''<remarks/>
        OVERSIZE_2
        
        '''<remarks/>
        OVERSIZE_3
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PackageSpecialServiceType
        
        '''<remarks/>
        ALCOHOL
        
        '''<remarks/>
        APPOINTMENT_DELIVERY
        
        '''<remarks/>
        BATTERY
        
        '''<remarks/>
        COD
        
        '''<remarks/>
        DANGEROUS_GOODS
        
        '''<remarks/>
        DRY_ICE
        
        '''<remarks/>
        NON_STANDARD_CONTAINER
        
        '''<remarks/>
        PIECE_COUNT_VERIFICATION
        
        '''<remarks/>
        PRIORITY_ALERT
        
        '''<remarks/>
        SIGNATURE_OPTION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PackagingType
        
        '''<remarks/>
        FEDEX_10KG_BOX
        
        '''<remarks/>
        FEDEX_25KG_BOX
        
        '''<remarks/>
        FEDEX_BOX
        
        '''<remarks/>
        FEDEX_ENVELOPE
        
        '''<remarks/>
        FEDEX_EXTRA_LARGE_BOX
        
        '''<remarks/>
        FEDEX_LARGE_BOX
        
        '''<remarks/>
        FEDEX_MEDIUM_BOX
        
        '''<remarks/>
        FEDEX_PAK
        
        '''<remarks/>
        FEDEX_SMALL_BOX
        
        '''<remarks/>
        FEDEX_TUBE
        
        '''<remarks/>
        YOUR_PACKAGING
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PageQuadrantType
        
        '''<remarks/>
        BOTTOM_LEFT
        
        '''<remarks/>
        BOTTOM_RIGHT
        
        '''<remarks/>
        TOP_LEFT
        
        '''<remarks/>
        TOP_RIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PaymentType
        
        '''<remarks/>
        ACCOUNT
        
        '''<remarks/>
        COLLECT
        
        '''<remarks/>
        RECIPIENT
        
        '''<remarks/>
        SENDER
        
        '''<remarks/>
        THIRD_PARTY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PendingShipmentProcessingOptionType
        
        '''<remarks/>
        ALLOW_MODIFICATIONS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PendingShipmentType
        
        '''<remarks/>
        EMAIL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PhysicalFormType
        
        '''<remarks/>
        GAS
        
        '''<remarks/>
        LIQUID
        
        '''<remarks/>
        SOLID
        
        '''<remarks/>
        SPECIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PhysicalPackagingType
        
        '''<remarks/>
        BAG
        
        '''<remarks/>
        BARREL
        
        '''<remarks/>
        BASKET
        
        '''<remarks/>
        BOX
        
        '''<remarks/>
        BUCKET
        
        '''<remarks/>
        BUNDLE
        
        '''<remarks/>
        CARTON
        
        '''<remarks/>
        [CASE]
        
        '''<remarks/>
        CONTAINER
        
        '''<remarks/>
        CRATE
        
        '''<remarks/>
        CYLINDER
        
        '''<remarks/>
        DRUM
        
        '''<remarks/>
        ENVELOPE
        
        '''<remarks/>
        HAMPER
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PAIL
        
        '''<remarks/>
        PALLET
        
        '''<remarks/>
        PIECE
        
        '''<remarks/>
        REEL
        
        '''<remarks/>
        ROLL
        
        '''<remarks/>
        SKID
        
        '''<remarks/>
        TANK
        
        '''<remarks/>
        TUBE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PickupRequestSourceType
        
        '''<remarks/>
        AUTOMATION
        
        '''<remarks/>
        CUSTOMER_SERVICE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PickupRequestType
        
        '''<remarks/>
        FUTURE_DAY
        
        '''<remarks/>
        SAME_DAY
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PricingCodeType
        
        '''<remarks/>
        ACTUAL
        
        '''<remarks/>
        ALTERNATE
        
        '''<remarks/>
        BASE
        
        '''<remarks/>
        HUNDREDWEIGHT
        
        '''<remarks/>
        HUNDREDWEIGHT_ALTERNATE
        
        '''<remarks/>
        INTERNATIONAL_DISTRIBUTION
        
        '''<remarks/>
        INTERNATIONAL_ECONOMY_SERVICE
        
        '''<remarks/>
        LTL_FREIGHT
        
        '''<remarks/>
        PACKAGE
        
        '''<remarks/>
        SHIPMENT
        
        '''<remarks/>
        SHIPMENT_FIVE_POUND_OPTIONAL
        
        '''<remarks/>
        SHIPMENT_OPTIONAL
        
        '''<remarks/>
        SPECIAL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PrintedReferenceType
        
        '''<remarks/>
        BILL_OF_LADING
        
        '''<remarks/>
        CONSIGNEE_ID_NUMBER
        
        '''<remarks/>
        INTERLINE_PRO_NUMBER
        
        '''<remarks/>
        PO_NUMBER
        
        '''<remarks/>
        SHIPPER_ID_NUMBER
        
        '''<remarks/>
        SHIPPER_ID1_NUMBER
        
        '''<remarks/>
        SHIPPER_ID2_NUMBER
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PriorityAlertEnhancementType
        
        '''<remarks/>
        PRIORITY_ALERT_PLUS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum PurposeOfShipmentType
        
        '''<remarks/>
        GIFT
        
        '''<remarks/>
        NOT_SOLD
        
        '''<remarks/>
        PERSONAL_EFFECTS
        
        '''<remarks/>
        REPAIR_AND_RETURN
        
        '''<remarks/>
        SAMPLE
        
        '''<remarks/>
        SOLD
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RadioactiveContainerClassType
        
        '''<remarks/>
        EXCEPTED_PACKAGE
        
        '''<remarks/>
        INDUSTRIAL_IP1
        
        '''<remarks/>
        INDUSTRIAL_IP2
        
        '''<remarks/>
        INDUSTRIAL_IP3
        
        '''<remarks/>
        TYPE_A
        
        '''<remarks/>
        TYPE_B_M
        
        '''<remarks/>
        TYPE_B_U
        
        '''<remarks/>
        TYPE_C
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RadioactiveLabelType
        
        '''<remarks/>
        III_YELLOW
        
        '''<remarks/>
        II_YELLOW
        
        '''<remarks/>
        I_WHITE
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RadioactivityUnitOfMeasure
        
        '''<remarks/>
        BQ
        
        '''<remarks/>
        GBQ
        
        '''<remarks/>
        KBQ
        
        '''<remarks/>
        MBQ
        
        '''<remarks/>
        PBQ
        
        '''<remarks/>
        TBQ
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateDimensionalDivisorType
        
        '''<remarks/>
        COUNTRY
        
        '''<remarks/>
        CUSTOMER
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        PRODUCT
        
        '''<remarks/>
        WAIVED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateDiscountType
        
        '''<remarks/>
        BONUS
        
        '''<remarks/>
        COUPON
        
        '''<remarks/>
        EARNED
        
        '''<remarks/>
        INCENTIVE
        
        '''<remarks/>
        OTHER
        
        '''<remarks/>
        VOLUME
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateElementBasisType
        
        '''<remarks/>
        BASE_CHARGE
        
        '''<remarks/>
        NET_CHARGE
        
        '''<remarks/>
        NET_CHARGE_EXCLUDING_TAXES
        
        '''<remarks/>
        NET_FREIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateRequestType
        
        '''<remarks/>
        LIST
        
        '''<remarks/>
        NONE
        
        '''<remarks/>
        PREFERRED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RateTypeBasisType
        
        '''<remarks/>
        ACCOUNT
        
        '''<remarks/>
        LIST
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CreateOpenShipmentRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private indexField As String
        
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
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CreateOpenShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ModifyOpenShipmentRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private indexField As String
        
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
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ModifyOpenShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ModifyPackageInOpenShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConfirmOpenShipmentRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private indexField As String
        
        Private labelSpecificationField As LabelSpecification
        
        Private shippingDocumentSpecificationField As ShippingDocumentSpecification
        
        Private rateRequestTypesField() As RateRequestType
        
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
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConfirmOpenShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetConfirmOpenShipmentResultsRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetConfirmOpenShipmentResultsReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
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
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class DeletePendingShipmentRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private trackingIdField As TrackingId
        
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
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                Me.trackingIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class DeletePendingShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConfirmConsolidationRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private consolidationKeyField As ConsolidationKey
        
        Private labelSpecificationField As LabelSpecification
        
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
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set
                Me.consolidationKeyField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetConfirmConsolidationResultsRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetConfirmConsolidationResultsReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private completedConsolidationDetailField As CompletedConsolidationDetail
        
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
        Public Property CompletedConsolidationDetail() As CompletedConsolidationDetail
            Get
                Return Me.completedConsolidationDetailField
            End Get
            Set
                Me.completedConsolidationDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationDocument
        
        Private typeField As RequestedConsolidationDocumentType
        
        Private typeSpecifiedField As Boolean
        
        Private shippingDocumentDispositionField As ShippingDocumentDispositionType
        
        Private shippingDocumentDispositionSpecifiedField As Boolean
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeSpecifiedField As Boolean
        
        Private resolutionField As String
        
        Private copiesToPrintField As String
        
        Private partsField() As ShippingDocumentPart
        
        '''<remarks/>
        Public Property Type() As RequestedConsolidationDocumentType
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
                Return Me.typeSpecifiedField
            End Get
            Set
                Me.typeSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingDocumentDisposition() As ShippingDocumentDispositionType
            Get
                Return Me.shippingDocumentDispositionField
            End Get
            Set
                Me.shippingDocumentDispositionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShippingDocumentDispositionSpecified() As Boolean
            Get
                Return Me.shippingDocumentDispositionSpecifiedField
            End Get
            Set
                Me.shippingDocumentDispositionSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set
                Me.imageTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeSpecifiedField
            End Get
            Set
                Me.imageTypeSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Resolution() As String
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CopiesToPrint() As String
            Get
                Return Me.copiesToPrintField
            End Get
            Set
                Me.copiesToPrintField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Parts")>  _
        Public Property Parts() As ShippingDocumentPart()
            Get
                Return Me.partsField
            End Get
            Set
                Me.partsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class InternationalDistributionDetail
        
        Private clearanceFacilityLocationIdField As String
        
        Private totalDimensionsField As Dimensions
        
        Private totalInsuredValueField As Money
        
        '''<remarks/>
        Public Property ClearanceFacilityLocationId() As String
            Get
                Return Me.clearanceFacilityLocationIdField
            End Get
            Set
                Me.clearanceFacilityLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalDimensions() As Dimensions
            Get
                Return Me.totalDimensionsField
            End Get
            Set
                Me.totalDimensionsField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentInternationalDistributionDetail
        
        Private clearanceFacilityLocationIdField As String
        
        Private totalDimensionsField As Dimensions
        
        '''<remarks/>
        Public Property ClearanceFacilityLocationId() As String
            Get
                Return Me.clearanceFacilityLocationIdField
            End Get
            Set
                Me.clearanceFacilityLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalDimensions() As Dimensions
            Get
                Return Me.totalDimensionsField
            End Get
            Set
                Me.totalDimensionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationTransborderDistributionDetail
        
        Private routingTypeField As TransborderDistributionRoutingType
        
        Private routingTypeSpecifiedField As Boolean
        
        Private specialServiceTypesField() As TransborderDistributionSpecialServiceType
        
        '''<remarks/>
        Public Property RoutingType() As TransborderDistributionRoutingType
            Get
                Return Me.routingTypeField
            End Get
            Set
                Me.routingTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoutingTypeSpecified() As Boolean
            Get
                Return Me.routingTypeSpecifiedField
            End Get
            Set
                Me.routingTypeSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As TransborderDistributionSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentTransborderDistributionDetail
        
        Private specialServiceTypesField() As TransborderDistributionSpecialServiceType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As TransborderDistributionSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class RequestedDistributionLocation
        
        Private locationIdField As String
        
        Private contactAndAddressField As ContactAndAddress
        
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
        Public Property ContactAndAddress() As ContactAndAddress
            Get
                Return Me.contactAndAddressField
            End Get
            Set
                Me.contactAndAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ModifyPackageInOpenShipmentActionType
        
        '''<remarks/>
        STRONG_VALIDATION
        
        '''<remarks/>
        WEAK_VALIDATION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShipmentProcessingOptionType
        
        '''<remarks/>
        ALLOW_MODIFICATIONS
        
        '''<remarks/>
        PACKAGE_LEVEL_COMMODITIES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationDataSourceType
        
        '''<remarks/>
        ACCUMULATED
        
        '''<remarks/>
        PROVIDED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationDataType
        
        '''<remarks/>
        CUSTOMS_VALUE
        
        '''<remarks/>
        INSURANCE_CHARGES
        
        '''<remarks/>
        TOTAL_WEIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationShipmentRoleType
        
        '''<remarks/>
        CONSOLIDATION_DOCUMENTS_SHIPMENT
        
        '''<remarks/>
        CRN
        
        '''<remarks/>
        MASTER_AIRWAYBILL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationSpecialServiceType
        
        '''<remarks/>
        PRIORITY_ALERT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RequestedConsolidationDocumentType
        
        '''<remarks/>
        CONDENSED_CRN_REPORT
        
        '''<remarks/>
        CONSOLIDATED_COMMERCIAL_INVOICE
        
        '''<remarks/>
        CONSOLIDATED_CUSTOMS_LINEHAUL_REPORT
        
        '''<remarks/>
        CONSOLIDATED_PARTY_REPORT
        
        '''<remarks/>
        CONSOLIDATED_SOLD_TO_SUMMARY_REPORT
        
        '''<remarks/>
        CRN_REPORT
        
        '''<remarks/>
        CUSTOMS_PACKING_LIST
        
        '''<remarks/>
        CUSTOM_CONSOLIDATION_DOCUMENT
    End Enum

End Namespace
