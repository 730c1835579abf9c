Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipService_v12
    
    ''' <summary>
    ''' SOAP client for the shipping service. Every action URI and element below uses this same
    ''' namespace, so it must match the service's.
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="ShipServiceSoapBinding", [Namespace]:="http://fedex.com/ws/ship/v17"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ShipService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One reusable callback per operation, created on the first async call and kept for later
        ''' ones.
        ''' </summary>
        Private processTagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private processShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteTagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private validateShipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credential choice is fixed, either by the caller or by the constructor for
        ''' a non-local Url. While it is False, moving Url away from a local address turns default
        ''' credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint address comes from application settings, so it can differ per
            ' deployment.
            Me.Url = My.MySettings.Default.FedExWeb_ShipService_v12_ShipService
            ' A local endpoint (localhost, port 1024 or above) gets the current user's credentials
            ' by default. The flag stays False so a later switch to a remote Url can undo this.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other address the credential choice is treated as fixed, so later Url
                ' changes never alter it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Tests the old MyBase.Url before it is replaced; reversing the order would
                ' compare the new value against itself. It writes MyBase.UseDefaultCredentials
                ' directly so the explicit flag stays False.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any explicit assignment, even False, stops later Url changes from overriding it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event processTagCompleted As processTagCompletedEventHandler
        
        Public Event processShipmentCompleted As processShipmentCompletedEventHandler
        
        Public Event deleteTagCompleted As deleteTagCompletedEventHandler
        
        Public Event deleteShipmentCompleted As deleteShipmentCompletedEventHandler
        
        Public Event validateShipmentCompleted As validateShipmentCompletedEventHandler
        
        ''' <summary>
        ''' Bare literal style: the request object is itself the body element, and the reply is a
        ''' single element, so Invoke returns a one-item array. Invoke finds this method's attribute
        ''' by the name "processTag", so the string must match the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/processTag", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processTag(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ProcessTagRequest As ProcessTagRequest) As <System.Xml.Serialization.XmlElementAttribute("ProcessTagReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ProcessTagReply
            ' A SOAP fault from the service is thrown here as SoapException.
            Dim results() As Object = Me.Invoke("processTag", New Object() {ProcessTagRequest})
            Return CType(results(0),ProcessTagReply)
        End Function
        
        Public Overloads Sub processTagAsync(ByVal ProcessTagRequest As ProcessTagRequest)
            Me.processTagAsync(ProcessTagRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this call for CancelAsync and is returned in the event args. The
        ''' completion is posted back through the synchronization context captured at this call.
        ''' </summary>
        Public Overloads Sub processTagAsync(ByVal ProcessTagRequest As ProcessTagRequest, ByVal userState As Object)
            If (Me.processTagOperationCompleted Is Nothing) Then
                Me.processTagOperationCompleted = AddressOf Me.OnprocessTagOperationCompleted
            End If
            Me.InvokeAsync("processTag", New Object() {ProcessTagRequest}, Me.processTagOperationCompleted, userState)
        End Sub
        
        Private Sub OnprocessTagOperationCompleted(ByVal arg As Object)
            ' Skips the cast and the building of event data when no handler is attached.
            If (Not (Me.processTagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent processTagCompleted(Me, New processTagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same bare request/single-reply contract as processTag; the action string must match the
        ''' method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/processShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function processShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ProcessShipmentRequest As ProcessShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ProcessShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ProcessShipmentReply
            Dim results() As Object = Me.Invoke("processShipment", New Object() {ProcessShipmentRequest})
            Return CType(results(0),ProcessShipmentReply)
        End Function
        
        Public Overloads Sub processShipmentAsync(ByVal ProcessShipmentRequest As ProcessShipmentRequest)
            Me.processShipmentAsync(ProcessShipmentRequest, Nothing)
        End Sub
        
        Public Overloads Sub processShipmentAsync(ByVal ProcessShipmentRequest As ProcessShipmentRequest, ByVal userState As Object)
            If (Me.processShipmentOperationCompleted Is Nothing) Then
                Me.processShipmentOperationCompleted = AddressOf Me.OnprocessShipmentOperationCompleted
            End If
            Me.InvokeAsync("processShipment", New Object() {ProcessShipmentRequest}, Me.processShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnprocessShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.processShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent processShipmentCompleted(Me, New processShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' deleteTag, deleteShipment and validateShipment all return a ShipmentReply element rather
        ''' than a reply type of their own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/deleteTag", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteTag(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal DeleteTagRequest As DeleteTagRequest) As <System.Xml.Serialization.XmlElementAttribute("ShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ShipmentReply
            Dim results() As Object = Me.Invoke("deleteTag", New Object() {DeleteTagRequest})
            Return CType(results(0),ShipmentReply)
        End Function
        
        Public Overloads Sub deleteTagAsync(ByVal DeleteTagRequest As DeleteTagRequest)
            Me.deleteTagAsync(DeleteTagRequest, Nothing)
        End Sub
        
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
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/deleteShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal DeleteShipmentRequest As DeleteShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ShipmentReply
            Dim results() As Object = Me.Invoke("deleteShipment", New Object() {DeleteShipmentRequest})
            Return CType(results(0),ShipmentReply)
        End Function
        
        Public Overloads Sub deleteShipmentAsync(ByVal DeleteShipmentRequest As DeleteShipmentRequest)
            Me.deleteShipmentAsync(DeleteShipmentRequest, Nothing)
        End Sub
        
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
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/ship/v17/validateShipment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function validateShipment(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/ship/v17")> ByVal ValidateShipmentRequest As ValidateShipmentRequest) As <System.Xml.Serialization.XmlElementAttribute("ShipmentReply", [Namespace]:="http://fedex.com/ws/ship/v17")> ShipmentReply
            Dim results() As Object = Me.Invoke("validateShipment", New Object() {ValidateShipmentRequest})
            Return CType(results(0),ShipmentReply)
        End Function
        
        Public Overloads Sub validateShipmentAsync(ByVal ValidateShipmentRequest As ValidateShipmentRequest)
            Me.validateShipmentAsync(ValidateShipmentRequest, Nothing)
        End Sub
        
        Public Overloads Sub validateShipmentAsync(ByVal ValidateShipmentRequest As ValidateShipmentRequest, ByVal userState As Object)
            If (Me.validateShipmentOperationCompleted Is Nothing) Then
                Me.validateShipmentOperationCompleted = AddressOf Me.OnvalidateShipmentOperationCompleted
            End If
            Me.InvokeAsync("validateShipment", New Object() {ValidateShipmentRequest}, Me.validateShipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalidateShipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.validateShipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent validateShipmentCompleted(Me, New validateShipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call that was started with the same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False before any parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed address, so Url must
            ' be absolute.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
