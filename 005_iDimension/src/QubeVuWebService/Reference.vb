' Holds the client-side pieces for calling an XML web service over HTTP POST: two response classes
' that extend QVServiceResponse, a group of AsyncCompletedEventArgs subclasses, and the
' ScaleService client. ScaleService offers each operation in three forms. The blocking call goes
' through Invoke. The Begin/End pair uses IAsyncResult. The event-based Async overload runs
' through InvokeAsync, then a private On...OperationCompleted callback, then a public ...Completed
' event that carries a typed event-args object. Every operation URL is built by appending "/" and
' the operation name to the Url set in the constructor, so changing Url redirects every later
' call. Each event-args class keeps the raw result array and only exposes its first element after
' RaiseExceptionIfNecessary has passed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QubeVuWebService

    ''' <summary>
    ''' A response type that adds two child objects to the fields inherited from QVServiceResponse.
    ''' XmlType and XmlRoot bind it to the service's XML namespace, so the XmlSerializer matches
    ''' incoming elements to these properties only when that namespace matches. IsNullable lets a
    ''' missing instance be written as a nil root element.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renriren.com/WebServices/QubeVu"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://renriren.com/WebServices/QubeVu", IsNullable:=True),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class QVDeviceInfo
        Inherits Global.iDimension.QubeVuWebService.QVServiceResponse

        ''' <summary>
        ''' Backing field for DeviceInfo; it stays Nothing when the reply carries no matching
        ''' element.
        ''' </summary>
        Private deviceInfoField As DeviceInfo

        Private networkInfoField As NetworkInfo

        ''' <summary>
        ''' XmlSerializer reads and writes public read/write properties, so this getter/setter pair
        ''' is what exposes the value to deserialization; removing the setter would stop it from
        ''' being filled.
        ''' </summary>
        Public Property DeviceInfo() As DeviceInfo
            Get
                Return Me.deviceInfoField
            End Get
            Set
                Me.deviceInfoField = value
            End Set
        End Property

        ''' <summary>
        ''' Filled the same way as DeviceInfo; the two properties are independent, and either can be
        ''' Nothing.
        ''' </summary>
        Public Property NetworkInfo() As NetworkInfo
            Get
                Return Me.networkInfoField
            End Get
            Set
                Me.networkInfoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A response type holding two raw strings. Nothing here parses them, so callers must interpret
    ''' SystemTime with the help of Format themselves.
    ''' </summary>
    <System.Serializable(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renriren.com/WebServices/QubeVu"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://renriren.com/WebServices/QubeVu", IsNullable:=True),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class QVSystemTime
        Inherits Global.iDimension.QubeVuWebService.QVServiceResponse

        ''' <summary>
        ''' Kept as a String exactly as received; no validation happens on set.
        ''' </summary>
        Private formatField As String

        Private systemTimeField As String

        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' Returned unparsed; a malformed or empty value only shows up when a caller tries to
        ''' convert it.
        ''' </summary>
        Public Property SystemTime() As String
            Get
                Return Me.systemTimeField
            End Get
            Set
                Me.systemTimeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the outcome of a Restart asynchronous call to event handlers. The base class stores
    ''' the error, the cancel flag and the user state, and this class adds the raw result array and
    ''' a typed view of its first element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class RestartCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Array of deserialized return values from the async call; only index 0 is ever read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The error and cancel flag must reach the base class, because
            ' RaiseExceptionIfNecessary in Result relies on them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result on a failed call throws instead of returning, so handlers should check
        ''' Error or Cancelled first if they want to avoid an exception.
        ''' </summary>
        Public ReadOnly Property Result() As QVServiceResponse
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. The cast below therefore runs
                ' only for a completed call.
                Me.RaiseExceptionIfNecessary()
                ' The cast converts the untyped first element. A Nothing element comes back as
                ' Nothing, while an element of another type raises InvalidCastException.
                Return CType(Me.results(0), QVServiceResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same result-wrapping pattern, but Result is typed as QVStatus rather than the base response
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class StatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' If the first element is not a QVStatus, the cast throws InvalidCastException after the
        ''' error check has passed.
        ''' </summary>
        Public ReadOnly Property Result() As QVStatus
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVStatus)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for a Capture call, exposing the first result as a QVServiceResponse once the
    ''' error and cancel checks pass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class CaptureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the base response type, so any subclass instance in results(0) is accepted by
        ''' the cast.
        ''' </summary>
        Public ReadOnly Property Result() As QVServiceResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVServiceResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data whose Result is a QVCaptureDefinitionList, taken from index 0 of the results
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class CaptureDefinitionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Throws before the cast when the call was cancelled or failed, so the list is only handed
        ''' out for a successful call.
        ''' </summary>
        Public ReadOnly Property Result() As QVCaptureDefinitionList
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVCaptureDefinitionList)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for creating a capture definition; the reply is read as the plain
    ''' QVServiceResponse type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class CreateCaptureDefinitionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As QVServiceResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVServiceResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data whose Result is a CaptureDefinitionDetail rather than a response subclass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class GetCaptureDefinitionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The cast is to CaptureDefinitionDetail; a reply element of any other type fails here
        ''' with InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As CaptureDefinitionDetail
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), CaptureDefinitionDetail)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for deleting a capture definition, wrapping a QVServiceResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class DeleteCaptureDefinitionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As QVServiceResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVServiceResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for a SetZero call, using the same error check followed by a cast of results(0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class SetZeroCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As QVServiceResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVServiceResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for a SetZeroHeight call; it behaves the same way as SetZeroCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class SetZeroHeightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As QVServiceResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVServiceResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data typed to QVDeviceInfo, so handlers get DeviceInfo and NetworkInfo without
    ''' casting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class DeviceInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' A failed call throws here instead of returning a QVDeviceInfo whose properties are
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As QVDeviceInfo
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVDeviceInfo)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data typed to QVSystemTime; the strings inside are still unparsed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class GetSystemTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As QVSystemTime
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVSystemTime)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for setting the system time, wrapping the plain QVServiceResponse reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class SetSystemTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As QVServiceResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVServiceResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Client for three scale operations. HttpPostClientProtocol sends arguments as form fields and
    ''' reads an XML reply, as directed by the HttpMethodAttribute on each method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class ScaleService
        Inherits System.Web.Services.Protocols.HttpPostClientProtocol

        ''' <summary>
        ''' Completion delegates are created on first use and then reused, so repeated Async calls
        ''' do not allocate a new delegate each time.
        ''' </summary>
        Private SetCurrentWeightOperationCompleted As System.Threading.SendOrPostCallback

        Private GetCurrentWeightOperationCompleted As System.Threading.SendOrPostCallback

        Private ZeroScaleOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Sets the default endpoint. Callers may assign Url afterwards, and because each method
        ''' concatenates Url at call time, the new value applies to every following request.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.Url = "http://QubeVu/WebServices/ScaleService"
        End Sub

        ''' <summary>
        ''' Raised once per SetCurrentWeightAsync completion, whether it succeeded, failed or was
        ''' cancelled; the args tell which.
        ''' </summary>
        Public Event SetCurrentWeightCompleted As SetCurrentWeightCompletedEventHandler

        Public Event GetCurrentWeightCompleted As GetCurrentWeightCompletedEventHandler

        Public Event ZeroScaleCompleted As ZeroScaleCompletedEventHandler

        ''' <summary>
        ''' XmlReturnReader deserializes the reply body into the return type, and
        ''' HtmlFormParameterWriter encodes the arguments as form fields named after the parameters.
        ''' All four values are strings and are sent as given, so the caller decides their textual
        ''' format.
        ''' </summary>
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>
        Public Function SetCurrentWeight(ByVal weight As String, ByVal scaleFactor As String, ByVal isStable As String, ByVal weightUnit As String) As QVServiceResponse
            ' The argument array must keep the same order as the method parameters, because the
            ' form writer pairs values with parameter names by position. Any transport or
            ' deserialization error propagates as an exception.
            Return CType(Me.Invoke("SetCurrentWeight", (Me.Url + "/SetCurrentWeight"), New Object() {weight, scaleFactor, isStable, weightUnit}), QVServiceResponse)
        End Function

        ''' <summary>
        ''' Starts the same request without blocking; the caller must pass the returned IAsyncResult
        ''' to EndSetCurrentWeight to get the reply or the error.
        ''' </summary>
        Public Function BeginSetCurrentWeight(ByVal weight As String, ByVal scaleFactor As String, ByVal isStable As String, ByVal weightUnit As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetCurrentWeight", (Me.Url + "/SetCurrentWeight"), New Object() {weight, scaleFactor, isStable, weightUnit}, callback, asyncState)
        End Function

        ''' <summary>
        ''' EndInvoke blocks until the request finishes and rethrows any failure, so errors from
        ''' BeginSetCurrentWeight appear here.
        ''' </summary>
        Public Function EndSetCurrentWeight(ByVal asyncResult As System.IAsyncResult) As QVServiceResponse
            Return CType(Me.EndInvoke(asyncResult), QVServiceResponse)
        End Function

        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, which leaves no token for
        ''' CancelAsync to target this particular call.
        ''' </summary>
        Public Overloads Sub SetCurrentWeightAsync(ByVal weight As String, ByVal scaleFactor As String, ByVal isStable As String, ByVal weightUnit As String)
            Me.SetCurrentWeightAsync(weight, scaleFactor, isStable, weightUnit, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based variant that starts the request and reports through the
        ''' SetCurrentWeightCompleted event.
        ''' </summary>
        Public Overloads Sub SetCurrentWeightAsync(ByVal weight As String, ByVal scaleFactor As String, ByVal isStable As String, ByVal weightUnit As String, ByVal userState As Object)
            If (Me.SetCurrentWeightOperationCompleted Is Nothing) Then
                Me.SetCurrentWeightOperationCompleted = AddressOf Me.OnSetCurrentWeightOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the completion
            ' callback is posted back to it, for example a UI thread. userState is handed through
            ' unchanged to the event args.
            Me.InvokeAsync("SetCurrentWeight", (Me.Url + "/SetCurrentWeight"), New Object() {weight, scaleFactor, isStable, weightUnit}, Me.SetCurrentWeightOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Converts the framework's completion data into the typed event args. If no handler is
        ''' attached, the result is simply dropped.
        ''' </summary>
        Private Sub OnSetCurrentWeightOperationCompleted(ByVal arg As Object)
            ' SetCurrentWeightCompletedEvent is the hidden delegate field behind the event;
            ' checking it avoids building event args nobody will read.
            If (Not (Me.SetCurrentWeightCompletedEvent) Is Nothing) Then
                ' The callback receives Object, so it is cast to InvokeCompletedEventArgs, whose
                ' Results array holds the deserialized reply at index 0.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetCurrentWeightCompleted(Me, New SetCurrentWeightCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same POST and XML reading as SetCurrentWeight, but with no form fields to send.
        ''' </summary>
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>
        Public Function GetCurrentWeight() As ScaleData
            ' New Object(-1) {} creates an empty array (upper bound -1 gives zero elements), so
            ' the request carries no parameters.
            Return CType(Me.Invoke("GetCurrentWeight", (Me.Url + "/GetCurrentWeight"), New Object(-1) {}), ScaleData)
        End Function

        Public Function BeginGetCurrentWeight(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCurrentWeight", (Me.Url + "/GetCurrentWeight"), New Object(-1) {}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the ScaleData deserialized from the reply, or rethrows the failure from
        ''' BeginGetCurrentWeight.
        ''' </summary>
        Public Function EndGetCurrentWeight(ByVal asyncResult As System.IAsyncResult) As ScaleData
            Return CType(Me.EndInvoke(asyncResult), ScaleData)
        End Function

        Public Overloads Sub GetCurrentWeightAsync()
            Me.GetCurrentWeightAsync(Nothing)
        End Sub

        ''' <summary>
        ''' Creates the completion delegate lazily, then starts the request with the supplied
        ''' userState.
        ''' </summary>
        Public Overloads Sub GetCurrentWeightAsync(ByVal userState As Object)
            If (Me.GetCurrentWeightOperationCompleted Is Nothing) Then
                Me.GetCurrentWeightOperationCompleted = AddressOf Me.OnGetCurrentWeightOperationCompleted
            End If
            Me.InvokeAsync("GetCurrentWeight", (Me.Url + "/GetCurrentWeight"), New Object(-1) {}, Me.GetCurrentWeightOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs on the context captured by InvokeAsync and raises GetCurrentWeightCompleted only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnGetCurrentWeightOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCurrentWeightCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentWeightCompleted(Me, New GetCurrentWeightCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes no arguments and returns the plain response type; the reply is read as a
        ''' QVServiceResponse.
        ''' </summary>
        <System.Web.Services.Protocols.HttpMethodAttribute(GetType(System.Web.Services.Protocols.XmlReturnReader), GetType(System.Web.Services.Protocols.HtmlFormParameterWriter))>
        Public Function ZeroScale() As QVServiceResponse
            Return CType(Me.Invoke("ZeroScale", (Me.Url + "/ZeroScale"), New Object(-1) {}), QVServiceResponse)
        End Function

        ''' <summary>
        ''' Starts ZeroScale asynchronously; pair it with EndZeroScale on the returned IAsyncResult.
        ''' </summary>
        Public Function BeginZeroScale(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ZeroScale", (Me.Url + "/ZeroScale"), New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndZeroScale(ByVal asyncResult As System.IAsyncResult) As QVServiceResponse
            Return CType(Me.EndInvoke(asyncResult), QVServiceResponse)
        End Function

        Public Overloads Sub ZeroScaleAsync()
            Me.ZeroScaleAsync(Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy-delegate and InvokeAsync sequence as the other Async methods, with an empty
        ''' argument array.
        ''' </summary>
        Public Overloads Sub ZeroScaleAsync(ByVal userState As Object)
            If (Me.ZeroScaleOperationCompleted Is Nothing) Then
                Me.ZeroScaleOperationCompleted = AddressOf Me.OnZeroScaleOperationCompleted
            End If
            Me.InvokeAsync("ZeroScale", (Me.Url + "/ZeroScale"), New Object(-1) {}, Me.ZeroScaleOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Wraps the completion data in ZeroScaleCompletedEventArgs and raises the event when
        ''' someone is listening.
        ''' </summary>
        Private Sub OnZeroScaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ZeroScaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ZeroScaleCompleted(Me, New ZeroScaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Shadows exposes the base class's protected CancelAsync as public. It cancels the pending
        ''' Async call started with the same userState, and that call then completes with Cancelled
        ''' set, so reading its Result throws InvalidOperationException.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for SetCurrentWeightCompleted, built in OnSetCurrentWeightOperationCompleted from
    ''' the framework's completion data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class SetCurrentWeightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Throws for failed or cancelled calls, and otherwise casts results(0) to
        ''' QVServiceResponse.
        ''' </summary>
        Public ReadOnly Property Result() As QVServiceResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVServiceResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for GetCurrentWeightCompleted, exposing the reply as ScaleData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class GetCurrentWeightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The error check runs first, so a ScaleData is returned only when the request finished
        ''' without error or cancellation.
        ''' </summary>
        Public ReadOnly Property Result() As ScaleData
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ScaleData)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for ZeroScaleCompleted, created from the framework's completion data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class ZeroScaleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Same rule as the other Result properties: an exception for an error or a cancellation,
        ''' otherwise a cast of the first result.
        ''' </summary>
        Public ReadOnly Property Result() As QVServiceResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), QVServiceResponse)
            End Get
        End Property
    End Class

End Namespace
