' Calls a remote SOAP service for stamps, indicia and stamp rates, and defines the request,
' response and header types it exchanges through XML serialization. Each of the five operations
' has a blocking method that passes its arguments to Invoke and casts element 0 of the result
' array. Each also has event-based overloads that start InvokeAsync and later raise a Completed
' event whose args rethrow any failure on Result. Two header properties must be filled before the
' operations that send them. The constructor and the shadowed Url and UseDefaultCredentials
' properties share one flag that decides when automatically enabled credentials are switched off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DYMOStampsService
    
    ''' <summary>
    ''' The binding attribute names the SOAP binding every operation below is sent under. The two
    ''' XmlInclude entries put DataValidator and StampRateResponse, and through their own XmlInclude
    ''' lists the derived request and response types, into the serializer this client builds. That
    ''' lets derived objects be written and read wherever a base type is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DYMOStampsServiceSoap", [Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StampRateResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DataValidator))>  _
    Public Class DYMOStampsService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callbacks are created lazily, one per operation, on the first async call of
        ''' that operation and then reused by every later call on this instance; each only forwards
        ''' to its private On...OperationCompleted method.
        ''' </summary>
        Private GetStampsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs ValidationRequestHeaderValue; among the operations here only GetStampsXML names
        ''' this member as a SOAP header, sent in the request direction.
        ''' </summary>
        Private validationRequestHeaderValueField As ValidationRequestHeader
        
        Private GetStampsXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs IndiciumUserCredentialsValue; GetStampIndicium marks it InOut, so a matching
        ''' header in the reply is written back into this field and the value can differ after the
        ''' call from what was sent.
        ''' </summary>
        Private indiciumUserCredentialsValueField As IndiciumUserCredentials
        
        Private GetStampIndiciumOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculateStampRatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CalculateStampRatesXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False means the constructor turned default credentials on for a local endpoint; True
        ''' means the setting counts as the caller's, and the Url setter must leave it alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from the application settings, and assigning Me.Url goes through the
        ''' shadowed setter below rather than straight to the base property.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.EndiciaWeb_DYMOStampsService_DYMOStampsService
            ' A localhost endpoint gets default credentials. The setter used here marks the flag
            ' True, so the next statement has to run afterwards to record the choice as automatic.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the assignment above, which has just set this flag to True through
                ' the shadowed property; clearing it lets a later move of Url away from localhost
                ' switch the credentials off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credential setting is treated as caller-owned from
                ' the start, so no later Url change touches it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Assign this before calling GetStampsXML or GetStampsXMLAsync; the object held here is
        ''' what gets serialized as that call's header.
        ''' </summary>
        Public Property ValidationRequestHeaderValue() As ValidationRequestHeader
            Get
                Return Me.validationRequestHeaderValueField
            End Get
            Set
                Me.validationRequestHeaderValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assign this before GetStampIndicium; because the header is InOut, read it again after
        ''' the call if the service's returned header matters.
        ''' </summary>
        Public Property IndiciumUserCredentialsValue() As IndiciumUserCredentials
            Get
                Return Me.indiciumUserCredentialsValueField
            End Get
            Set
                Me.indiciumUserCredentialsValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Shadows, not Overrides, so the credential check runs only when Url is set
        ''' through a reference typed as this class; code holding the object as
        ''' SoapHttpClientProtocol sets the base URL and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: built with a localhost URL on port 8080, so default credentials are on
                ' and the flag is False; setting Url to a remote host passes all three tests and
                ' credentials go off. Had the caller set UseDefaultCredentials, the flag would be
                ' True and the setting would stay.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag is not marked explicit, as it
                    ' would be through the shadowed setter.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the value already in place, marks the setting as chosen by the
        ''' caller, and from then on the Url setter never resets it.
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
        ''' Each event fires once per finished async call of its operation, including failed and
        ''' cancelled ones; handlers should check Error and Cancelled before reading Result, which
        ''' throws in those cases.
        ''' </summary>
        Public Event GetStampsCompleted As GetStampsCompletedEventHandler
        
        Public Event GetStampsXMLCompleted As GetStampsXMLCompletedEventHandler
        
        Public Event GetStampIndiciumCompleted As GetStampIndiciumCompletedEventHandler
        
        Public Event CalculateStampRatesCompleted As CalculateStampRatesCompletedEventHandler
        
        Public Event CalculateStampRatesXMLCompleted As CalculateStampRatesXMLCompletedEventHandler
        
        ''' <summary>
        ''' Wrapped literal document style: the request element is named after the operation with
        ''' one child per parameter, and the return value is read from the reply element named on
        ''' the return type, here StampsResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetStamps", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStamps(ByVal StampsRequest As StampsRequest) As <System.Xml.Serialization.XmlElementAttribute("StampsResponse")> StampsResponse
            ' Invoke blocks until the reply arrives, serializes the parameters in this array's
            ' order, and throws on a SOAP fault or transport error instead of returning; element 0
            ' holds the deserialized return value.
            Dim results() As Object = Me.Invoke("GetStamps", New Object() {StampsRequest})
            Return CType(results(0),StampsResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the state token; use the two-argument overload when a call must be
        ''' told apart in the Completed handler or targeted by CancelAsync.
        ''' </summary>
        Public Overloads Sub GetStampsAsync(ByVal StampsRequest As StampsRequest)
            Me.GetStampsAsync(StampsRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetStampsAsync(ByVal StampsRequest As StampsRequest, ByVal userState As Object)
            If (Me.GetStampsOperationCompleted Is Nothing) Then
                Me.GetStampsOperationCompleted = AddressOf Me.OnGetStampsOperationCompleted
            End If
            ' Returns at once. The library posts the callback through the synchronization context
            ' captured when the call began, so in a UI application GetStampsCompleted is raised on
            ' the thread that started the call.
            Me.InvokeAsync("GetStamps", New Object() {StampsRequest}, Me.GetStampsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the library's generic completion arguments into the typed event args; when no
        ''' handler is attached at completion time, nothing else observes the result or the error.
        ''' </summary>
        Private Sub OnGetStampsOperationCompleted(ByVal arg As Object)
            ' GetStampsCompletedEvent is the backing delegate Visual Basic creates for the event;
            ' testing it avoids building event args no handler will read.
            If (Not (Me.GetStampsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStampsCompleted(Me, New GetStampsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation alone carries the validation header. Its request is a plain string, not a
        ''' typed object, yet the reply is deserialized into the same StampsResponse type that
        ''' GetStamps returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ValidationRequestHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetStampsXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStampsXML(ByVal StampsRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("StampsResponse")> StampsResponse
            ' The serializer escapes the string as element text, so any markup inside it travels
            ' as characters, not as child elements of the request.
            Dim results() As Object = Me.Invoke("GetStampsXML", New Object() {StampsRequestXML})
            Return CType(results(0),StampsResponse)
        End Function
        
        Public Overloads Sub GetStampsXMLAsync(ByVal StampsRequestXML As String)
            Me.GetStampsXMLAsync(StampsRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy callback and event pattern as GetStampsAsync, reporting through
        ''' GetStampsXMLCompleted.
        ''' </summary>
        Public Overloads Sub GetStampsXMLAsync(ByVal StampsRequestXML As String, ByVal userState As Object)
            If (Me.GetStampsXMLOperationCompleted Is Nothing) Then
                Me.GetStampsXMLOperationCompleted = AddressOf Me.OnGetStampsXMLOperationCompleted
            End If
            Me.InvokeAsync("GetStampsXML", New Object() {StampsRequestXML}, Me.GetStampsXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStampsXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStampsXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStampsXMLCompleted(Me, New GetStampsXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With the InOut header, IndiciumUserCredentialsValue is written into the request and the
        ''' matching reply header is read back into that one property, so overlapping calls on one
        ''' instance share it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetStampIndicium", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("IndiciumUserCredentialsValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function GetStampIndicium(ByVal stampIndiciumRequest As StampIndiciumRequest, ByVal isTest As Boolean) As <System.Xml.Serialization.XmlElementAttribute("GeneratedIndiciumResponse")> GeneratedIndiciumResponse
            ' isTest travels as a second wrapped parameter after the request object, separate from
            ' any member of StampIndiciumRequest, which has no test flag of its own.
            Dim results() As Object = Me.Invoke("GetStampIndicium", New Object() {stampIndiciumRequest, isTest})
            Return CType(results(0),GeneratedIndiciumResponse)
        End Function
        
        Public Overloads Sub GetStampIndiciumAsync(ByVal stampIndiciumRequest As StampIndiciumRequest, ByVal isTest As Boolean)
            Me.GetStampIndiciumAsync(stampIndiciumRequest, isTest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The isTest flag is carried in the argument array in the same order as the blocking call,
        ''' and the result reaches GetStampIndiciumCompleted typed as GeneratedIndiciumResponse.
        ''' </summary>
        Public Overloads Sub GetStampIndiciumAsync(ByVal stampIndiciumRequest As StampIndiciumRequest, ByVal isTest As Boolean, ByVal userState As Object)
            If (Me.GetStampIndiciumOperationCompleted Is Nothing) Then
                Me.GetStampIndiciumOperationCompleted = AddressOf Me.OnGetStampIndiciumOperationCompleted
            End If
            Me.InvokeAsync("GetStampIndicium", New Object() {stampIndiciumRequest, isTest}, Me.GetStampIndiciumOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStampIndiciumOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStampIndiciumCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStampIndiciumCompleted(Me, New GetStampIndiciumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a StampRatesRequest, whose credentials sit in a nested CertifiedIntermediary; the
        ''' similarly named StampsRateRequest is a different type and is not accepted here. The
        ''' reply element is named StampsRateResponse, not after the return type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculateStampRates", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculateStampRates(ByVal StampsRateRequest As StampRatesRequest) As <System.Xml.Serialization.XmlElementAttribute("StampsRateResponse")> StampRatesResponse
            Dim results() As Object = Me.Invoke("CalculateStampRates", New Object() {StampsRateRequest})
            Return CType(results(0),StampRatesResponse)
        End Function
        
        Public Overloads Sub CalculateStampRatesAsync(ByVal StampsRateRequest As StampRatesRequest)
            Me.CalculateStampRatesAsync(StampsRateRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback pattern; the outcome arrives through CalculateStampRatesCompleted
        ''' with a StampRatesResponse result.
        ''' </summary>
        Public Overloads Sub CalculateStampRatesAsync(ByVal StampsRateRequest As StampRatesRequest, ByVal userState As Object)
            If (Me.CalculateStampRatesOperationCompleted Is Nothing) Then
                Me.CalculateStampRatesOperationCompleted = AddressOf Me.OnCalculateStampRatesOperationCompleted
            End If
            Me.InvokeAsync("CalculateStampRates", New Object() {StampsRateRequest}, Me.CalculateStampRatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalculateStampRatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalculateStampRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculateStampRatesCompleted(Me, New CalculateStampRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' String variant of the rate calculation. Unlike GetStampsXML it sends no SOAP header, and
        ''' it returns the same typed StampRatesResponse as CalculateStampRates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculateStampRatesXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculateStampRatesXML(ByVal StampRatesRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("StampsRateResponse")> StampRatesResponse
            Dim results() As Object = Me.Invoke("CalculateStampRatesXML", New Object() {StampRatesRequestXML})
            Return CType(results(0),StampRatesResponse)
        End Function
        
        Public Overloads Sub CalculateStampRatesXMLAsync(ByVal StampRatesRequestXML As String)
            Me.CalculateStampRatesXMLAsync(StampRatesRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' The string argument is serialized as escaped text here too, and the outcome arrives
        ''' through CalculateStampRatesXMLCompleted.
        ''' </summary>
        Public Overloads Sub CalculateStampRatesXMLAsync(ByVal StampRatesRequestXML As String, ByVal userState As Object)
            If (Me.CalculateStampRatesXMLOperationCompleted Is Nothing) Then
                Me.CalculateStampRatesXMLOperationCompleted = AddressOf Me.OnCalculateStampRatesXMLOperationCompleted
            End If
            Me.InvokeAsync("CalculateStampRatesXML", New Object() {StampRatesRequestXML}, Me.CalculateStampRatesXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalculateStampRatesXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalculateStampRatesXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculateStampRatesXMLCompleted(Me, New CalculateStampRatesXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the protected base method to make it public; it cancels the pending call started
        ''' with this userState, whose Completed event then reports Cancelled and whose Result
        ''' throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Whatever its name says, this only checks for a host named localhost, in any letter case,
        ''' on port 1024 or above; a file path, or a loopback address written as an IP, returns
        ''' False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False before any parsing; other text must be an absolute URI, since
            ' the Uri constructor throws for relative or malformed strings.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri.Port falls back to the scheme's default when no port is written, so a localhost
            ' HTTP address without a port gives 80 and returns False, while the same host on port
            ' 8080 returns True.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="www.envmgr.com/LabelService", IsNullable:=false)>  _
    Partial Public Class ValidationRequestHeader
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' ValidClientCode and ValidClientName become child elements of the header; a member left
        ''' Nothing is left out of the XML.
        ''' </summary>
        Private validClientCodeField As String
        
        Private validClientNameField As String
        
        ''' <summary>
        ''' On reading, collects any attributes of the header element that match no property; on
        ''' writing, emits them again, so unknown attributes survive a round trip.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        Public Property ValidClientCode() As String
            Get
                Return Me.validClientCodeField
            End Get
            Set
                Me.validClientCodeField = value
            End Set
        End Property
        
        Public Property ValidClientName() As String
            Get
                Return Me.validClientNameField
            End Get
            Set
                Me.validClientNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class StampRateEnumerator
        
        ''' <summary>
        ''' Holds one rate entry of a StampRatesResponse as read from the reply; the proxy passes
        ''' all members through unchanged.
        ''' </summary>
        Private pieceshapeField As String
        
        Private mailClassField As String
        
        Private toCountryField As String
        
        ''' <summary>
        ''' Double and Decimal are value types, so the serializer always writes them, as 0 when
        ''' unset, and a missing element leaves 0 on reading; string members left Nothing are
        ''' omitted instead.
        ''' </summary>
        Private weightOzField As Double
        
        ''' <summary>
        ''' Decimal keeps the rate exact in base ten, unlike the Double weight beside it.
        ''' </summary>
        Private rateField As Decimal
        
        Public Property Pieceshape() As String
            Get
                Return Me.pieceshapeField
            End Get
            Set
                Me.pieceshapeField = value
            End Set
        End Property
        
        Public Property MailClass() As String
            Get
                Return Me.mailClassField
            End Get
            Set
                Me.mailClassField = value
            End Set
        End Property
        
        Public Property ToCountry() As String
            Get
                Return Me.toCountryField
            End Get
            Set
                Me.toCountryField = value
            End Set
        End Property
        
        Public Property WeightOz() As Double
            Get
                Return Me.weightOzField
            End Get
            Set
                Me.weightOzField = value
            End Set
        End Property
        
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class StampRatesResponse
        
        ''' <summary>
        ''' Status is passed through as a plain integer with no interpretation in this code;
        ''' ErrorMessage sits beside it in the same reply.
        ''' </summary>
        Private statusField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Read from a StampRates wrapper holding one StampRate element per entry; if the wrapper
        ''' is absent from the reply the property stays Nothing, so guard before looping.
        ''' </summary>
        Private stampRatesField() As StampRateEnumerator
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("StampRate")>  _
        Public Property StampRates() As StampRateEnumerator()
            Get
                Return Me.stampRatesField
            End Get
            Set
                Me.stampRatesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class GeneratedIndiciumResponse
        
        ''' <summary>
        ''' Every member is a string, so the indicium data is handed over as text exactly as it
        ''' appears in the XML, with no decoding done here.
        ''' </summary>
        Private transactionIDField As String
        
        ''' <summary>
        ''' The response has no numeric status field, so this string is the only failure indicator
        ''' it carries.
        ''' </summary>
        Private errorMessagePostageField As String
        
        Private hexaIndiciumField As String
        
        Private base64IBILiteField As String
        
        Private base64IBIField As String
        
        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        Public Property ErrorMessagePostage() As String
            Get
                Return Me.errorMessagePostageField
            End Get
            Set
                Me.errorMessagePostageField = value
            End Set
        End Property
        
        Public Property HexaIndicium() As String
            Get
                Return Me.hexaIndiciumField
            End Get
            Set
                Me.hexaIndiciumField = value
            End Set
        End Property
        
        Public Property Base64IBILite() As String
            Get
                Return Me.base64IBILiteField
            End Get
            Set
                Me.base64IBILiteField = value
            End Set
        End Property
        
        Public Property Base64IBI() As String
            Get
                Return Me.base64IBIField
            End Get
            Set
                Me.base64IBIField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StampResponse))>  _
    Partial Public Class StampRateResponse
        
        ''' <summary>
        ''' Base of StampResponse; its XmlInclude lets an element declared as this type be read as
        ''' StampResponse when the reply marks it with that type.
        ''' </summary>
        Private statusPostageField As Integer
        
        Private errorMessagePostageField As String
        
        Private perItemRateField As Decimal
        
        ''' <summary>
        ''' Integer status and Decimal rate are value types, so they come back as 0 when the reply
        ''' leaves them out; ErrorMessagePostage stays Nothing in that case.
        ''' </summary>
        Public Property StatusPostage() As Integer
            Get
                Return Me.statusPostageField
            End Get
            Set
                Me.statusPostageField = value
            End Set
        End Property
        
        Public Property ErrorMessagePostage() As String
            Get
                Return Me.errorMessagePostageField
            End Get
            Set
                Me.errorMessagePostageField = value
            End Set
        End Property
        
        Public Property PerItemRate() As Decimal
            Get
                Return Me.perItemRateField
            End Get
            Set
                Me.perItemRateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class StampResponse
        Inherits StampRateResponse
        
        ''' <summary>
        ''' Adds printing results and transaction ids to the inherited postage fields; the
        ''' serializer writes base-class members first, so the inherited elements precede these.
        ''' </summary>
        Private successCountPostageField As Integer
        
        Private statusPrintingField As Integer
        
        Private errorMessagePrintingField As String
        
        Private successCountPrintingField As Integer
        
        Private totalRatesField As Decimal
        
        ''' <summary>
        ''' Serialized as a TransactionIDs wrapper with one TransactionID element per integer;
        ''' IsNullable False means no nil items are written.
        ''' </summary>
        Private transactionIDsField() As Integer
        
        Private stampsRequestedField As Integer
        
        Public Property SuccessCountPostage() As Integer
            Get
                Return Me.successCountPostageField
            End Get
            Set
                Me.successCountPostageField = value
            End Set
        End Property
        
        Public Property StatusPrinting() As Integer
            Get
                Return Me.statusPrintingField
            End Get
            Set
                Me.statusPrintingField = value
            End Set
        End Property
        
        Public Property ErrorMessagePrinting() As String
            Get
                Return Me.errorMessagePrintingField
            End Get
            Set
                Me.errorMessagePrintingField = value
            End Set
        End Property
        
        Public Property SuccessCountPrinting() As Integer
            Get
                Return Me.successCountPrintingField
            End Get
            Set
                Me.successCountPrintingField = value
            End Set
        End Property
        
        Public Property TotalRates() As Decimal
            Get
                Return Me.totalRatesField
            End Get
            Set
                Me.totalRatesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionID", IsNullable:=false)>  _
        Public Property TransactionIDs() As Integer()
            Get
                Return Me.transactionIDsField
            End Get
            Set
                Me.transactionIDsField = value
            End Set
        End Property
        
        Public Property StampsRequested() As Integer
            Get
                Return Me.stampsRequestedField
            End Get
            Set
                Me.stampsRequestedField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class StampsResponse
        
        ''' <summary>
        ''' Top-level reply of both GetStamps and GetStampsXML, holding summary counts, statuses and
        ''' balance alongside an array of StampResponse objects.
        ''' </summary>
        Private stampsRequestedField As Integer
        
        Private statusPostageField As Integer
        
        Private errorMessagePostageField As String
        
        Private successCountPostageField As Integer
        
        Private totalRateField As Decimal
        
        ''' <summary>
        ''' Default array mapping: a StampResponses wrapper whose items take the element name
        ''' StampResponse.
        ''' </summary>
        Private stampResponsesField() As StampResponse
        
        ''' <summary>
        ''' This single string is a direct child element, while ImageData is a separate wrapper
        ''' whose items are also named Base64LabelImage; the two members never share data.
        ''' </summary>
        Private base64LabelImageField As String
        
        Private statusPrintingField As Integer
        
        Private errorMessagePrintingField As String
        
        Private successCountPrintingField As Integer
        
        Private postageBalanceField As Decimal
        
        Private imageDataField() As String
        
        ''' <summary>
        ''' Decimal, so an absent element reads back as 0 rather than Nothing.
        ''' </summary>
        Private controlDataField As Decimal
        
        Public Property StampsRequested() As Integer
            Get
                Return Me.stampsRequestedField
            End Get
            Set
                Me.stampsRequestedField = value
            End Set
        End Property
        
        Public Property StatusPostage() As Integer
            Get
                Return Me.statusPostageField
            End Get
            Set
                Me.statusPostageField = value
            End Set
        End Property
        
        Public Property ErrorMessagePostage() As String
            Get
                Return Me.errorMessagePostageField
            End Get
            Set
                Me.errorMessagePostageField = value
            End Set
        End Property
        
        Public Property SuccessCountPostage() As Integer
            Get
                Return Me.successCountPostageField
            End Get
            Set
                Me.successCountPostageField = value
            End Set
        End Property
        
        Public Property TotalRate() As Decimal
            Get
                Return Me.totalRateField
            End Get
            Set
                Me.totalRateField = value
            End Set
        End Property
        
        Public Property StampResponses() As StampResponse()
            Get
                Return Me.stampResponsesField
            End Get
            Set
                Me.stampResponsesField = value
            End Set
        End Property
        
        Public Property Base64LabelImage() As String
            Get
                Return Me.base64LabelImageField
            End Get
            Set
                Me.base64LabelImageField = value
            End Set
        End Property
        
        Public Property StatusPrinting() As Integer
            Get
                Return Me.statusPrintingField
            End Get
            Set
                Me.statusPrintingField = value
            End Set
        End Property
        
        Public Property ErrorMessagePrinting() As String
            Get
                Return Me.errorMessagePrintingField
            End Get
            Set
                Me.errorMessagePrintingField = value
            End Set
        End Property
        
        Public Property SuccessCountPrinting() As Integer
            Get
                Return Me.successCountPrintingField
            End Get
            Set
                Me.successCountPrintingField = value
            End Set
        End Property
        
        Public Property PostageBalance() As Decimal
            Get
                Return Me.postageBalanceField
            End Get
            Set
                Me.postageBalanceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Base64LabelImage")>  _
        Public Property ImageData() As String()
            Get
                Return Me.imageDataField
            End Get
            Set
                Me.imageDataField = value
            End Set
        End Property
        
        Public Property ControlData() As Decimal
            Get
                Return Me.controlDataField
            End Get
            Set
                Me.controlDataField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class CertifiedIntermediary
        
        ''' <summary>
        ''' Credential bundle nested inside StampRatesRequest; all four members are strings sent as
        ''' written, TokenTimeStamp included, which is not parsed as a date here.
        ''' </summary>
        Private accountIDField As String
        
        Private passPhraseField As String
        
        Private tokenField As String
        
        Private tokenTimeStampField As String
        
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
        
        Public Property PassPhrase() As String
            Get
                Return Me.passPhraseField
            End Get
            Set
                Me.passPhraseField = value
            End Set
        End Property
        
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
        
        Public Property TokenTimeStamp() As String
            Get
                Return Me.tokenTimeStampField
            End Get
            Set
                Me.tokenTimeStampField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StampsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StampIndiciumRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StampRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StampRatesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StampsRateRequest))>  _
    Partial Public Class DataValidator
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class StampRatesRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Serialized as a nested element; the Token member below is a separate top-level value,
        ''' and nothing here links it to CertifiedIntermediary.Token.
        ''' </summary>
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        Private tokenField As String
        
        ''' <summary>
        ''' Boolean is a value type, so IsTest is always written, as false when unset.
        ''' </summary>
        Private isTestField As Boolean
        
        Private requesterIDField As String
        
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
        
        Public Property IsTest() As Boolean
            Get
                Return Me.isTestField
            End Get
            Set
                Me.isTestField = value
            End Set
        End Property
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StampIndiciumRequest))>  _
    Partial Public Class StampRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Describes one kind of stamp. StampsRateRequest.StampRequests holds a list of these, and
        ''' StampIndiciumRequest extends it with account details.
        ''' </summary>
        Private mailpieceShapeField As String
        
        Private mailClassField As String
        
        Private toCountryCodeField As String
        
        Private weightOzField As Double
        
        ''' <summary>
        ''' UseUserRate is a string while UserRate is a Decimal that is always serialized, so
        ''' UserRate goes out as 0 even when no user rate is meant.
        ''' </summary>
        Private useUserRateField As String
        
        Private userRateField As Decimal
        
        ''' <summary>
        ''' Always written as an integer, 0 when unset.
        ''' </summary>
        Private countField As Integer
        
        Private machinableField As String
        
        Private dateField As String
        
        Public Property MailpieceShape() As String
            Get
                Return Me.mailpieceShapeField
            End Get
            Set
                Me.mailpieceShapeField = value
            End Set
        End Property
        
        Public Property MailClass() As String
            Get
                Return Me.mailClassField
            End Get
            Set
                Me.mailClassField = value
            End Set
        End Property
        
        Public Property ToCountryCode() As String
            Get
                Return Me.toCountryCodeField
            End Get
            Set
                Me.toCountryCodeField = value
            End Set
        End Property
        
        Public Property WeightOz() As Double
            Get
                Return Me.weightOzField
            End Get
            Set
                Me.weightOzField = value
            End Set
        End Property
        
        Public Property UseUserRate() As String
            Get
                Return Me.useUserRateField
            End Get
            Set
                Me.useUserRateField = value
            End Set
        End Property
        
        Public Property UserRate() As Decimal
            Get
                Return Me.userRateField
            End Get
            Set
                Me.userRateField = value
            End Set
        End Property
        
        Public Property Count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        Public Property Machinable() As String
            Get
                Return Me.machinableField
            End Get
            Set
                Me.machinableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed because Date is a Visual Basic keyword; it still serializes as an element
        ''' named Date, and its text is sent unchanged because the member is a string, not a
        ''' DateTime.
        ''' </summary>
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds account credentials and a software identifier to the single-stamp fields of
    ''' StampRequest; the inherited elements are written before these three.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlType([Namespace]:="www.envmgr.com/LabelService"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StampIndiciumRequest
        Inherits StampRequest
        
        Private accountIDField As String
        
        Private passPhraseField As String
        
        ''' <summary>
        ''' The property name starts in lower case, and the serializer uses it as the element name,
        ''' so renaming the property changes the XML the service receives.
        ''' </summary>
        Private softwareIDField As SoftwareID
        
        '''<remarks/>
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PassPhrase() As String
            Get
                Return Me.passPhraseField
            End Get
            Set
                Me.passPhraseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property softwareID() As SoftwareID
            Get
                Return Me.softwareIDField
            End Get
            Set
                Me.softwareIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StampsRequest)),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StampsRateRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Carries credentials plus a list of StampRequest entries; StampsRequest derives from it,
        ''' so a GetStamps call sends all of these members as well.
        ''' </summary>
        Private accountIDField As String
        
        Private passPhraseField As String
        
        Private shipDateField As String
        
        Private shipTimeField As String
        
        Private extensionField As String
        
        ''' <summary>
        ''' Integer, so DateAdvance is always sent, as 0 when unset.
        ''' </summary>
        Private dateAdvanceField As Integer
        
        ''' <summary>
        ''' Default array mapping: a StampRequests wrapper with one StampRequest element per entry;
        ''' an entry whose runtime type is StampIndiciumRequest can be written with a type marker
        ''' thanks to the XmlInclude on StampRequest.
        ''' </summary>
        Private stampRequestsField() As StampRequest
        
        Private tokenField As String
        
        '''<remarks/>
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PassPhrase() As String
            Get
                Return Me.passPhraseField
            End Get
            Set
                Me.passPhraseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipDate() As String
            Get
                Return Me.shipDateField
            End Get
            Set
                Me.shipDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipTime() As String
            Get
                Return Me.shipTimeField
            End Get
            Set
                Me.shipTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Extension() As String
            Get
                Return Me.extensionField
            End Get
            Set
                Me.extensionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateAdvance() As Integer
            Get
                Return Me.dateAdvanceField
            End Get
            Set
                Me.dateAdvanceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StampRequests() As StampRequest()
            Get
                Return Me.stampRequestsField
            End Get
            Set
                Me.stampRequestsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StampsRequest
        Inherits StampsRateRequest
        
        ''' <summary>
        ''' Adds layout and output choices to the inherited rate request; this RequesterID is its
        ''' own member, unrelated to StampRatesRequest.RequesterID.
        ''' </summary>
        Private requesterIDField As String
        
        Private mediaTypeField As String
        
        ''' <summary>
        ''' Offsets are Decimal and start positions Integer, so all four are always sent, as 0 when
        ''' unset.
        ''' </summary>
        Private xOffsetField As Decimal
        
        Private yOffsetField As Decimal
        
        Private xStartLabelField As Integer
        
        Private yStartLabelField As Integer
        
        Private activationCodeField As String
        
        Private referenceIDField As String
        
        ''' <summary>
        ''' Test and ImageFormat are attributes of the request element rather than child elements,
        ''' and as strings they are left off entirely when Nothing.
        ''' </summary>
        Private testField As String
        
        Private imageFormatField As String
        
        '''<remarks/>
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MediaType() As String
            Get
                Return Me.mediaTypeField
            End Get
            Set
                Me.mediaTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XOffset() As Decimal
            Get
                Return Me.xOffsetField
            End Get
            Set
                Me.xOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property YOffset() As Decimal
            Get
                Return Me.yOffsetField
            End Get
            Set
                Me.yOffsetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property XStartLabel() As Integer
            Get
                Return Me.xStartLabelField
            End Get
            Set
                Me.xStartLabelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property YStartLabel() As Integer
            Get
                Return Me.yStartLabelField
            End Get
            Set
                Me.yStartLabelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActivationCode() As String
            Get
                Return Me.activationCodeField
            End Get
            Set
                Me.activationCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferenceID() As String
            Get
                Return Me.referenceIDField
            End Get
            Set
                Me.referenceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Test() As String
            Get
                Return Me.testField
            End Get
            Set
                Me.testField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ImageFormat() As String
            Get
                Return Me.imageFormatField
            End Get
            Set
                Me.imageFormatField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1098.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="www.envmgr.com/LabelService", IsNullable:=false),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IndiciumUserCredentials
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Header holding a user name and password as strings; because GetStampIndicium exchanges
        ''' it InOut, these values may be replaced by what the service returns.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' Same role as in the validation header: unmatched attributes on the header element are
        ''' kept and written back.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        '''<remarks/>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetStampsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the raw result array from the library; only element 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, in practice the proxy's completion handler,
        ''' creates these; the base class stores Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StampsResponse
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException for a cancelled call
                ' and a TargetInvocationException wrapping Error for a failed one, so the cast
                ' below runs only after success.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),StampsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetStampsXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the GetStamps args; the result array is kept as handed over.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StampsResponse
            Get
                ' Throws for a failed or cancelled call before the cast, exactly as
                ' GetStampsCompletedEventArgs.Result does.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),StampsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetStampIndiciumCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the GetStampIndicium result array for the typed Result property below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GeneratedIndiciumResponse
            Get
                ' Throws for a failed or cancelled call; on success element 0 is the
                ' GeneratedIndiciumResponse.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GeneratedIndiciumResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculateStampRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the CalculateStampRates result array for the typed Result property below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StampRatesResponse
            Get
                ' Throws for a failed or cancelled call; on success element 0 is the
                ' StampRatesResponse.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),StampRatesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1098.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculateStampRatesXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the CalculateStampRatesXML result array for the typed Result property below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StampRatesResponse
            Get
                ' Throws for a failed or cancelled call; on success it yields the same
                ' StampRatesResponse type as the typed rate call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),StampRatesResponse)
            End Get
        End Property
    End Class

End Namespace
