' Wraps the outcome of each asynchronous web-service call so that a completion handler can read
' the reply through a typed Result property. Every class takes the same path: the constructor
' hands the error, the cancellation flag and the caller state to AsyncCompletedEventArgs and keeps
' the raw results array, and Result first calls RaiseExceptionIfNecessary and then casts the first
' array element to one response type. Operations come in pairs, a plain form and an XML form, and
' both classes in a pair expose the same response type. Reading Result after a failed or cancelled
' call throws, so handlers should check Error and Cancelled first.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EwsLabelService
    
    ''' <summary>
    ''' Holds the completion data for the transactions-listing call. A handler should test e.Error
    ''' and e.Cancelled before reading Result, because reading it on a failed call rethrows the
    ''' failure wrapped in a TargetInvocationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionsListingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values in call order; this class reads only index 0, so any further
        ''' elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope limits construction to this assembly; the array reference is stored as
        ''' given, so later changes to that array by the caller show through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TransactionsListingResponse
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, or
                ' InvalidOperationException when it was cancelled, so the cast below never runs on
                ' an incomplete reply.
                Me.RaiseExceptionIfNecessary
                ' This is a cast, not a conversion: a null element returns Nothing, an element of
                ' another type throws InvalidCastException, and an empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),TransactionsListingResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML form of the listing arguments above; it returns the same TransactionsListingResponse
    ''' type, so code that reads Result works the same way for both operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionsListingXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TransactionsListingResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' For a results array holding one TransactionsListingResponse, this returns that
                ' same object; a second element would be ignored.
                Return CType(Me.results(0),TransactionsListingResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion data for a pickup-change call; its Result getter follows the same
    ''' check-then-cast order as the listing arguments and returns a PackagePickupChangeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupChangeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' If the call failed, this array is never indexed, because the check inside Result throws
        ''' first.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupChangeResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PackagePickupChangeResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs with the class above and returns the same PackagePickupChangeResponse type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupChangeXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupChangeResponse
            Get
                ' A cancelled call surfaces here as an InvalidOperationException, not as a null
                ' result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PackagePickupChangeResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion data for the pickup-availability query and carries a
    ''' PackagePickupAvailabilityResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupAvailabilityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState goes to the base class unchanged, which lets a handler match this completion
        ''' to the request that started it when several calls are outstanding.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupAvailabilityResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PackagePickupAvailabilityResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape and response type as the availability arguments above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupAvailabilityXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupAvailabilityResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read of Result runs the check and the cast again, because nothing is cached
                ' between reads.
                Return CType(Me.results(0),PackagePickupAvailabilityResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion data for a pickup request; Result is typed as PackagePickupResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' With results holding one PackagePickupResponse, this returns that object; with
                ' an element of another type it throws InvalidCastException instead.
                Return CType(Me.results(0),PackagePickupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML form of the pickup arguments, with the same response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PackagePickupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion data for a pickup cancellation; Result is typed as
    ''' PackagePickupCancelResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupCancelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupCancelResponse
            Get
                ' Because this check throws, a handler that only needs to know whether the
                ' cancellation request failed should read Error rather than catch exceptions
                ' around Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PackagePickupCancelResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML form of the cancellation arguments; it returns the same PackagePickupCancelResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPackagePickupCancelXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PackagePickupCancelResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PackagePickupCancelResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion data for the postage rate table request; Result is typed as
    ''' PostageRateTableResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPostageRateTableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception and cancelled go straight to the base class, which exposes them as Error and
        ''' Cancelled; this class keeps no state beyond the results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PostageRateTableResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PostageRateTableResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML form of the rate-table arguments; it returns the same PostageRateTableResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPostageRateTableXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PostageRateTableResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PostageRateTableResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion data for the SCAN operation; Result is typed as SCANResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSCANCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SCANResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SCANResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML form of the SCAN arguments, with the identical response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSCANXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SCANResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SCANResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion data for a refund request; Result is typed as RefundResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRefundCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RefundResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' A reply element of the wrong type ends in InvalidCastException here rather than
                ' a null, so a mismatch between the reply and this class shows up at the first
                ' read.
                Return CType(Me.results(0),RefundResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' XML form of the refund arguments; it returns the same RefundResponse, so a handler for
    ''' either operation reads the reply the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRefundXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RefundResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RefundResponse)
            End Get
        End Property
    End Class
    
End Namespace
