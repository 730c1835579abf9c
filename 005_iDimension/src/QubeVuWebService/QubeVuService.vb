' Acts as a client proxy for a remote device web service: each of its twelve operations posts its
' arguments as HTML form fields to an endpoint and deserializes the XML reply into a typed result
' object. Every operation has three calling styles: a blocking call through Invoke, a Begin/End
' pair built on IAsyncResult, and an event-based pair of Async overloads whose completion runs
' through a private handler that raises a public Completed event. The only state they share is the
' Url property, read fresh on every call to build each endpoint as Url followed by a slash and the
' operation name, plus one lazily created completion callback per operation. Begin calls must be
' matched with their End call, and event subscribers must be attached before an Async call starts,
' because a completion with no subscriber is discarded.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QubeVuWebService
    
    ''' <summary>
    ''' XmlInclude registers Image with the XML serializer so reply elements of that type can be
    ''' read back even though no method here returns it directly. DebuggerStepThrough makes the
    ''' debugger step over these members, and the HttpPostClientProtocol base supplies Invoke,
    ''' BeginInvoke, EndInvoke and InvokeAsync, which read each method's HttpMethodAttribute to pick
    ''' the parameter writer and return reader.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Image))>  _
    Public Class QubeVuService
        Inherits System.Web.Services.Protocols.HttpPostClientProtocol
        
        ''' <summary>
        ''' One cached completion delegate per operation; each stays Nothing until that operation's
        ''' Async overload first runs, then is reused for every later call so no new delegate is
        ''' allocated per request.
        ''' </summary>
        Private RestartOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaptureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaptureDefinitionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCaptureDefinitionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCaptureDefinitionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteCaptureDefinitionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetZeroOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetZeroHeightOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeviceInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSystemTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetSystemTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because every method reads Me.Url when it runs, a caller can point the proxy at a
        ''' different device by setting Url after construction and before the next call, without
        ''' recreating the object.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The default address is only a starting value; the twelve endpoints are all derived
            ' from it, so changing it redirects every operation at once.
            Me.Url = "http://QubeVu/WebServices/QubeVuService"
        End Sub
        
        ''' <summary>
        ''' Each Completed event is raised only for calls started through the matching Async
        ''' overloads; blocking and Begin/End calls never raise these events.
        ''' </summary>
        Public Event RestartCompleted As RestartCompletedEventHandler
        
        Public Event StatusCompleted As StatusCompletedEventHandler
        
        Public Event CaptureCompleted As CaptureCompletedEventHandler
        
        Public Event CaptureDefinitionListCompleted As CaptureDefinitionListCompletedEventHandler
        
        Public Event CreateCaptureDefinitionCompleted As CreateCaptureDefinitionCompletedEventHandler
        
        Public Event GetCaptureDefinitionCompleted As GetCaptureDefinitionCompletedEventHandler
        
        Public Event DeleteCaptureDefinitionCompleted As DeleteCaptureDefinitionCompletedEventHandler
        
        Public Event SetZeroCompleted As SetZeroCompletedEventHandler
        
        Public Event SetZeroHeightCompleted As SetZeroHeightCompletedEventHandler
        
        Public Event DeviceInfoCompleted As DeviceInfoCompletedEventHandler
        
        Public Event GetSystemTimeCompleted As GetSystemTimeCompletedEventHandler
        
        Public Event SetSystemTimeCompleted As SetSystemTimeCompletedEventHandler
        
        ''' <summary>
        ''' HtmlFormParameterWriter encodes the argument array as form fields in the POST body, and
        ''' XmlReturnReader deserializes the XML response into the declared return type, so changing
        ''' the return type here changes which XML shape is accepted.
        ''' </summary>
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function Restart(ByVal restartMode As String) As QVServiceResponse
            ' The first argument must match this method's own name so the base class can find its
            ' attribute and parameter list; the object array must list arguments in declared
            ' parameter order. For example, Restart("cold") posts one form field carrying "cold"
            ' to the Restart endpoint and casts the parsed reply to QVServiceResponse.
            Return CType(Me.Invoke("Restart", (Me.Url + "/Restart"), New Object() {restartMode}),QVServiceResponse)
        End Function
        
        ''' <summary>
        ''' Returns as soon as the request is queued; the callback fires on completion, and the
        ''' caller must then pass the same IAsyncResult to EndRestart to obtain the result or have
        ''' any transport or server error rethrown.
        ''' </summary>
        Public Function BeginRestart(ByVal restartMode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Restart", (Me.Url + "/Restart"), New Object() {restartMode}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke blocks if the request is still running, so calling this before the callback
        ''' fires waits for the reply rather than failing.
        ''' </summary>
        Public Function EndRestart(ByVal asyncResult As System.IAsyncResult) As QVServiceResponse
            Return CType(Me.EndInvoke(asyncResult),QVServiceResponse)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the call with no userState, so this call cannot be told
        ''' apart from others in the completion event by its state object.
        ''' </summary>
        Public Overloads Sub RestartAsync(ByVal restartMode As String)
            Me.RestartAsync(restartMode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back unchanged in the completion event args and is the
        ''' key CancelAsync uses to find this particular call.
        ''' </summary>
        Public Overloads Sub RestartAsync(ByVal restartMode As String, ByVal userState As Object)
            ' Creating the delegate only when it is Nothing keeps a single instance for the
            ' lifetime of the proxy, shared by every Restart call it makes.
            If (Me.RestartOperationCompleted Is Nothing) Then
                Me.RestartOperationCompleted = AddressOf Me.OnRestartOperationCompleted
            End If
            ' InvokeAsync runs the request in the background and posts the callback through the
            ' caller's synchronization context, so in a UI application OnRestartOperationCompleted
            ' runs on the thread that started the call.
            Me.InvokeAsync("Restart", (Me.Url + "/Restart"), New Object() {restartMode}, Me.RestartOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's completion callback to the public event: arg carries the raw
        ''' Results array, any Error, the Cancelled flag and the original userState.
        ''' </summary>
        Private Sub OnRestartOperationCompleted(ByVal arg As Object)
            ' RestartCompletedEvent is the backing field Visual Basic creates for the
            ' RestartCompleted event; when nobody has subscribed, the result and any error of this
            ' call are silently dropped.
            If (Not (Me.RestartCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed to RestartCompletedEventArgs, which unwraps the
                ' typed response for subscribers.
                RaiseEvent RestartCompleted(Me, New RestartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same form-post and XML-reply pairing as the other operations, applied to a call that
        ''' sends no form fields at all.
        ''' </summary>
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function Status() As QVStatus
            ' New Object(-1) {} is a zero-length array in Visual Basic, since -1 is the upper
            ' bound; Status therefore sends an empty form body and expects a QVStatus reply.
            Return CType(Me.Invoke("Status", (Me.Url + "/Status"), New Object(-1) {}),QVStatus)
        End Function
        
        ''' <summary>
        ''' Begin form of Status; with no operation arguments, only the callback and state object
        ''' are passed through.
        ''' </summary>
        Public Function BeginStatus(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Status", (Me.Url + "/Status"), New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndStatus(ByVal asyncResult As System.IAsyncResult) As QVStatus
            Return CType(Me.EndInvoke(asyncResult),QVStatus)
        End Function
        
        ''' <summary>
        ''' Starts a Status request with no userState; the reply arrives only through the
        ''' StatusCompleted event.
        ''' </summary>
        Public Overloads Sub StatusAsync()
            Me.StatusAsync(Nothing)
        End Sub
        
        Public Overloads Sub StatusAsync(ByVal userState As Object)
            ' Lazy one-time creation of the Status completion delegate, following the same rule as
            ' every other operation.
            If (Me.StatusOperationCompleted Is Nothing) Then
                Me.StatusOperationCompleted = AddressOf Me.OnStatusOperationCompleted
            End If
            Me.InvokeAsync("Status", (Me.Url + "/Status"), New Object(-1) {}, Me.StatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises StatusCompleted only when a handler exists; with no handler the fetched status is
        ''' lost, so subscribe before calling StatusAsync.
        ''' </summary>
        Private Sub OnStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.StatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StatusCompleted(Me, New StatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function Capture(ByVal captureDefinitionName As String) As QVServiceResponse
            ' captureDefinitionName is sent as a single form field and is not checked locally;
            ' whatever the server replies is parsed into QVServiceResponse, and a server or
            ' transport failure surfaces as an exception from Invoke.
            Return CType(Me.Invoke("Capture", (Me.Url + "/Capture"), New Object() {captureDefinitionName}),QVServiceResponse)
        End Function
        
        Public Function BeginCapture(ByVal captureDefinitionName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Capture", (Me.Url + "/Capture"), New Object() {captureDefinitionName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginCapture; an error from the capture
        ''' request is rethrown here rather than in the callback.
        ''' </summary>
        Public Function EndCapture(ByVal asyncResult As System.IAsyncResult) As QVServiceResponse
            Return CType(Me.EndInvoke(asyncResult),QVServiceResponse)
        End Function
        
        Public Overloads Sub CaptureAsync(ByVal captureDefinitionName As String)
            Me.CaptureAsync(captureDefinitionName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overlapping CaptureAsync calls share one completion delegate; supply a distinct
        ''' userState to each so handlers and CancelAsync can tell them apart.
        ''' </summary>
        Public Overloads Sub CaptureAsync(ByVal captureDefinitionName As String, ByVal userState As Object)
            If (Me.CaptureOperationCompleted Is Nothing) Then
                Me.CaptureOperationCompleted = AddressOf Me.OnCaptureOperationCompleted
            End If
            Me.InvokeAsync("Capture", (Me.Url + "/Capture"), New Object() {captureDefinitionName}, Me.CaptureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the capture outcome in CaptureCompletedEventArgs for subscribers, preserving the
        ''' Error and Cancelled flags from the base class.
        ''' </summary>
        Private Sub OnCaptureOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaptureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CaptureCompleted(Me, New CaptureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function CaptureDefinitionList(ByVal filter As String) As QVCaptureDefinitionList
            ' filter is posted as one form field and the reply is read as QVCaptureDefinitionList;
            ' the proxy does no filtering itself, so what the list holds depends entirely on the
            ' server's reply.
            Return CType(Me.Invoke("CaptureDefinitionList", (Me.Url + "/CaptureDefinitionList"), New Object() {filter}),QVCaptureDefinitionList)
        End Function
        
        Public Function BeginCaptureDefinitionList(ByVal filter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CaptureDefinitionList", (Me.Url + "/CaptureDefinitionList"), New Object() {filter}, callback, asyncState)
        End Function
        
        Public Function EndCaptureDefinitionList(ByVal asyncResult As System.IAsyncResult) As QVCaptureDefinitionList
            Return CType(Me.EndInvoke(asyncResult),QVCaptureDefinitionList)
        End Function
        
        Public Overloads Sub CaptureDefinitionListAsync(ByVal filter As String)
            Me.CaptureDefinitionListAsync(filter, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the lazily created callback pattern; the userState passed here is returned in
        ''' CaptureDefinitionListCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub CaptureDefinitionListAsync(ByVal filter As String, ByVal userState As Object)
            If (Me.CaptureDefinitionListOperationCompleted Is Nothing) Then
                Me.CaptureDefinitionListOperationCompleted = AddressOf Me.OnCaptureDefinitionListOperationCompleted
            End If
            Me.InvokeAsync("CaptureDefinitionList", (Me.Url + "/CaptureDefinitionList"), New Object() {filter}, Me.CaptureDefinitionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CaptureDefinitionListCompleted with the list result, or with Error set if the
        ''' request failed, and only when there is at least one subscriber.
        ''' </summary>
        Private Sub OnCaptureDefinitionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaptureDefinitionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CaptureDefinitionListCompleted(Me, New CaptureDefinitionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function CreateCaptureDefinition(ByVal name As String, ByVal definitionString As String) As QVServiceResponse
            ' The argument array order, name then definitionString, must match the parameter
            ' order; swapping them would post each value under the other field's name.
            Return CType(Me.Invoke("CreateCaptureDefinition", (Me.Url + "/CreateCaptureDefinition"), New Object() {name, definitionString}),QVServiceResponse)
        End Function
        
        ''' <summary>
        ''' Both definition arguments are captured in the array at call time, so later changes to
        ''' the caller's variables do not affect the request already started.
        ''' </summary>
        Public Function BeginCreateCaptureDefinition(ByVal name As String, ByVal definitionString As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CreateCaptureDefinition", (Me.Url + "/CreateCaptureDefinition"), New Object() {name, definitionString}, callback, asyncState)
        End Function
        
        Public Function EndCreateCaptureDefinition(ByVal asyncResult As System.IAsyncResult) As QVServiceResponse
            Return CType(Me.EndInvoke(asyncResult),QVServiceResponse)
        End Function
        
        Public Overloads Sub CreateCaptureDefinitionAsync(ByVal name As String, ByVal definitionString As String)
            Me.CreateCaptureDefinitionAsync(name, definitionString, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of CreateCaptureDefinition; both string arguments travel in the posted
        ''' form, and the outcome arrives only through CreateCaptureDefinitionCompleted.
        ''' </summary>
        Public Overloads Sub CreateCaptureDefinitionAsync(ByVal name As String, ByVal definitionString As String, ByVal userState As Object)
            If (Me.CreateCaptureDefinitionOperationCompleted Is Nothing) Then
                Me.CreateCaptureDefinitionOperationCompleted = AddressOf Me.OnCreateCaptureDefinitionOperationCompleted
            End If
            Me.InvokeAsync("CreateCaptureDefinition", (Me.Url + "/CreateCaptureDefinition"), New Object() {name, definitionString}, Me.CreateCaptureDefinitionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the creation outcome to subscribers; a missing subscriber means the response,
        ''' including any server-side failure, is never observed.
        ''' </summary>
        Private Sub OnCreateCaptureDefinitionOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateCaptureDefinitionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateCaptureDefinitionCompleted(Me, New CreateCaptureDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function GetCaptureDefinition(ByVal name As String) As CaptureDefinitionDetail
            ' Unlike most operations this one returns CaptureDefinitionDetail, so the return
            ' reader parses the reply against that type's XML layout instead of QVServiceResponse.
            Return CType(Me.Invoke("GetCaptureDefinition", (Me.Url + "/GetCaptureDefinition"), New Object() {name}),CaptureDefinitionDetail)
        End Function
        
        ''' <summary>
        ''' Begin form of GetCaptureDefinition; the detail object is obtained only by calling
        ''' EndGetCaptureDefinition with the returned IAsyncResult.
        ''' </summary>
        Public Function BeginGetCaptureDefinition(ByVal name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCaptureDefinition", (Me.Url + "/GetCaptureDefinition"), New Object() {name}, callback, asyncState)
        End Function
        
        Public Function EndGetCaptureDefinition(ByVal asyncResult As System.IAsyncResult) As CaptureDefinitionDetail
            Return CType(Me.EndInvoke(asyncResult),CaptureDefinitionDetail)
        End Function
        
        Public Overloads Sub GetCaptureDefinitionAsync(ByVal name As String)
            Me.GetCaptureDefinitionAsync(name, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a background fetch of one definition by name; the detail comes back through
        ''' GetCaptureDefinitionCompletedEventArgs rather than as a return value.
        ''' </summary>
        Public Overloads Sub GetCaptureDefinitionAsync(ByVal name As String, ByVal userState As Object)
            If (Me.GetCaptureDefinitionOperationCompleted Is Nothing) Then
                Me.GetCaptureDefinitionOperationCompleted = AddressOf Me.OnGetCaptureDefinitionOperationCompleted
            End If
            Me.InvokeAsync("GetCaptureDefinition", (Me.Url + "/GetCaptureDefinition"), New Object() {name}, Me.GetCaptureDefinitionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the fetched definition detail, or the error, to GetCaptureDefinitionCompleted
        ''' subscribers on the thread that started the call.
        ''' </summary>
        Private Sub OnGetCaptureDefinitionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCaptureDefinitionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCaptureDefinitionCompleted(Me, New GetCaptureDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function DeleteCaptureDefinition(ByVal name As String) As QVServiceResponse
            ' Posts the name as a single form field; this proxy does not check beforehand whether
            ' that definition exists, so any not-found result must be read from the returned
            ' QVServiceResponse or the raised exception.
            Return CType(Me.Invoke("DeleteCaptureDefinition", (Me.Url + "/DeleteCaptureDefinition"), New Object() {name}),QVServiceResponse)
        End Function
        
        Public Function BeginDeleteCaptureDefinition(ByVal name As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteCaptureDefinition", (Me.Url + "/DeleteCaptureDefinition"), New Object() {name}, callback, asyncState)
        End Function
        
        Public Function EndDeleteCaptureDefinition(ByVal asyncResult As System.IAsyncResult) As QVServiceResponse
            Return CType(Me.EndInvoke(asyncResult),QVServiceResponse)
        End Function
        
        Public Overloads Sub DeleteCaptureDefinitionAsync(ByVal name As String)
            Me.DeleteCaptureDefinitionAsync(name, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delete request is queued in the background; it can still be cancelled with
        ''' CancelAsync and the same userState until it completes.
        ''' </summary>
        Public Overloads Sub DeleteCaptureDefinitionAsync(ByVal name As String, ByVal userState As Object)
            If (Me.DeleteCaptureDefinitionOperationCompleted Is Nothing) Then
                Me.DeleteCaptureDefinitionOperationCompleted = AddressOf Me.OnDeleteCaptureDefinitionOperationCompleted
            End If
            Me.InvokeAsync("DeleteCaptureDefinition", (Me.Url + "/DeleteCaptureDefinition"), New Object() {name}, Me.DeleteCaptureDefinitionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteCaptureDefinitionCompleted with the server's response; no handler means no
        ''' notification of success or failure.
        ''' </summary>
        Private Sub OnDeleteCaptureDefinitionOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteCaptureDefinitionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteCaptureDefinitionCompleted(Me, New DeleteCaptureDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function SetZero() As QVServiceResponse
            ' Sends no form fields, using the same zero-length array idiom as Status, and reads
            ' the reply as QVServiceResponse.
            Return CType(Me.Invoke("SetZero", (Me.Url + "/SetZero"), New Object(-1) {}),QVServiceResponse)
        End Function
        
        Public Function BeginSetZero(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetZero", (Me.Url + "/SetZero"), New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndSetZero(ByVal asyncResult As System.IAsyncResult) As QVServiceResponse
            Return CType(Me.EndInvoke(asyncResult),QVServiceResponse)
        End Function
        
        Public Overloads Sub SetZeroAsync()
            Me.SetZeroAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SetZero in the background; repeated calls before completion each send a separate
        ''' request rather than being merged.
        ''' </summary>
        Public Overloads Sub SetZeroAsync(ByVal userState As Object)
            If (Me.SetZeroOperationCompleted Is Nothing) Then
                Me.SetZeroOperationCompleted = AddressOf Me.OnSetZeroOperationCompleted
            End If
            Me.InvokeAsync("SetZero", (Me.Url + "/SetZero"), New Object(-1) {}, Me.SetZeroOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the SetZero response to subscribers through SetZeroCompletedEventArgs, including
        ''' the Cancelled flag when the call was cancelled.
        ''' </summary>
        Private Sub OnSetZeroOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetZeroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetZeroCompleted(Me, New SetZeroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function SetZeroHeight(ByVal usingCalibrationObject As String) As QVServiceResponse
            ' usingCalibrationObject is declared as String and posted as-is, so any formatting of
            ' its value is the caller's job; no conversion or checking happens in this proxy.
            Return CType(Me.Invoke("SetZeroHeight", (Me.Url + "/SetZeroHeight"), New Object() {usingCalibrationObject}),QVServiceResponse)
        End Function
        
        Public Function BeginSetZeroHeight(ByVal usingCalibrationObject As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetZeroHeight", (Me.Url + "/SetZeroHeight"), New Object() {usingCalibrationObject}, callback, asyncState)
        End Function
        
        Public Function EndSetZeroHeight(ByVal asyncResult As System.IAsyncResult) As QVServiceResponse
            Return CType(Me.EndInvoke(asyncResult),QVServiceResponse)
        End Function
        
        Public Overloads Sub SetZeroHeightAsync(ByVal usingCalibrationObject As String)
            Me.SetZeroHeightAsync(usingCalibrationObject, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based SetZeroHeight; the string argument is copied into the argument array when
        ''' the call starts.
        ''' </summary>
        Public Overloads Sub SetZeroHeightAsync(ByVal usingCalibrationObject As String, ByVal userState As Object)
            If (Me.SetZeroHeightOperationCompleted Is Nothing) Then
                Me.SetZeroHeightOperationCompleted = AddressOf Me.OnSetZeroHeightOperationCompleted
            End If
            Me.InvokeAsync("SetZeroHeight", (Me.Url + "/SetZeroHeight"), New Object() {usingCalibrationObject}, Me.SetZeroHeightOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetZeroHeightCompleted with the parsed response, only if a handler is attached.
        ''' </summary>
        Private Sub OnSetZeroHeightOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetZeroHeightCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetZeroHeightCompleted(Me, New SetZeroHeightCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function DeviceInfo() As QVDeviceInfo
            ' Parameterless call whose reply is parsed into QVDeviceInfo; a reply that does not
            ' fit that type's XML layout fails in the return reader and surfaces as an exception.
            Return CType(Me.Invoke("DeviceInfo", (Me.Url + "/DeviceInfo"), New Object(-1) {}),QVDeviceInfo)
        End Function
        
        Public Function BeginDeviceInfo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeviceInfo", (Me.Url + "/DeviceInfo"), New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndDeviceInfo(ByVal asyncResult As System.IAsyncResult) As QVDeviceInfo
            Return CType(Me.EndInvoke(asyncResult),QVDeviceInfo)
        End Function
        
        Public Overloads Sub DeviceInfoAsync()
            Me.DeviceInfoAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues a DeviceInfo request; the result reaches callers only through
        ''' DeviceInfoCompleted.
        ''' </summary>
        Public Overloads Sub DeviceInfoAsync(ByVal userState As Object)
            If (Me.DeviceInfoOperationCompleted Is Nothing) Then
                Me.DeviceInfoOperationCompleted = AddressOf Me.OnDeviceInfoOperationCompleted
            End If
            Me.InvokeAsync("DeviceInfo", (Me.Url + "/DeviceInfo"), New Object(-1) {}, Me.DeviceInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the device information, or the error, to DeviceInfoCompleted subscribers.
        ''' </summary>
        Private Sub OnDeviceInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeviceInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeviceInfoCompleted(Me, New DeviceInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function GetSystemTime(ByVal format As String) As QVSystemTime
            ' format is passed through untouched as a form field, and the result is read as
            ' QVSystemTime; this proxy does no date parsing or formatting of its own.
            Return CType(Me.Invoke("GetSystemTime", (Me.Url + "/GetSystemTime"), New Object() {format}),QVSystemTime)
        End Function
        
        Public Function BeginGetSystemTime(ByVal format As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSystemTime", (Me.Url + "/GetSystemTime"), New Object() {format}, callback, asyncState)
        End Function
        
        Public Function EndGetSystemTime(ByVal asyncResult As System.IAsyncResult) As QVSystemTime
            Return CType(Me.EndInvoke(asyncResult),QVSystemTime)
        End Function
        
        Public Overloads Sub GetSystemTimeAsync(ByVal format As String)
            Me.GetSystemTimeAsync(format, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based GetSystemTime; pass a userState when several time requests may overlap so
        ''' each reply can be matched to its request.
        ''' </summary>
        Public Overloads Sub GetSystemTimeAsync(ByVal format As String, ByVal userState As Object)
            If (Me.GetSystemTimeOperationCompleted Is Nothing) Then
                Me.GetSystemTimeOperationCompleted = AddressOf Me.OnGetSystemTimeOperationCompleted
            End If
            Me.InvokeAsync("GetSystemTime", (Me.Url + "/GetSystemTime"), New Object() {format}, Me.GetSystemTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSystemTimeCompleted with the QVSystemTime result wrapped in its event args.
        ''' </summary>
        Private Sub OnGetSystemTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSystemTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSystemTimeCompleted(Me, New GetSystemTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>  _
        Public Function SetSystemTime(ByVal time As String, ByVal timezone As String) As QVServiceResponse
            ' time and timezone are both posted as plain strings in that order; nothing here
            ' validates or converts them, so the caller must supply values in whatever form the
            ' service accepts.
            Return CType(Me.Invoke("SetSystemTime", (Me.Url + "/SetSystemTime"), New Object() {time, timezone}),QVServiceResponse)
        End Function
        
        Public Function BeginSetSystemTime(ByVal time As String, ByVal timezone As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetSystemTime", (Me.Url + "/SetSystemTime"), New Object() {time, timezone}, callback, asyncState)
        End Function
        
        Public Function EndSetSystemTime(ByVal asyncResult As System.IAsyncResult) As QVServiceResponse
            Return CType(Me.EndInvoke(asyncResult),QVServiceResponse)
        End Function
        
        Public Overloads Sub SetSystemTimeAsync(ByVal time As String, ByVal timezone As String)
            Me.SetSystemTimeAsync(time, timezone, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based SetSystemTime; the two strings travel together in one request, and the
        ''' outcome arrives only via SetSystemTimeCompleted.
        ''' </summary>
        Public Overloads Sub SetSystemTimeAsync(ByVal time As String, ByVal timezone As String, ByVal userState As Object)
            If (Me.SetSystemTimeOperationCompleted Is Nothing) Then
                Me.SetSystemTimeOperationCompleted = AddressOf Me.OnSetSystemTimeOperationCompleted
            End If
            Me.InvokeAsync("SetSystemTime", (Me.Url + "/SetSystemTime"), New Object() {time, timezone}, Me.SetSystemTimeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last of the completion bridges; like the others it raises its event only when a
        ''' subscriber is attached.
        ''' </summary>
        Private Sub OnSetSystemTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetSystemTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetSystemTimeCompleted(Me, New SetSystemTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base class's protected CancelAsync to make it public, so a caller can abort
        ''' any pending event-based call by passing the same userState object it gave to that call's
        ''' Async overload.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
    End Class
    
End Namespace
