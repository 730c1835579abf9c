Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DYMOStampsService
    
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
        ''' The property is spelled softwareID with a lowercase s, and that spelling is the element
        ''' name on the wire. Changing its casing to match AccountID would change the contract.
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
        ''' XmlInclude lets the serializer accept a StampsRequest wherever a StampsRateRequest is
        ''' declared and write it with an xsi:type marker. Without it, serializing a StampsRequest
        ''' through this type throws InvalidOperationException.
        ''' </summary>
        Private accountIDField As String
        
        Private passPhraseField As String
        
        Private shipDateField As String
        
        Private shipTimeField As String
        
        Private extensionField As String
        
        ''' <summary>
        ''' Integer is a value type, so DateAdvance is always written, as 0 when never set. It
        ''' cannot be left out the way a Nothing string is.
        ''' </summary>
        Private dateAdvanceField As Integer
        
        ''' <summary>
        ''' When this array is Nothing the StampRequests element is omitted. An empty array is
        ''' written as an empty element.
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
        ''' Inherits every rate field, so one object carries both the pricing data and the printing
        ''' options. It can travel where a StampsRateRequest is declared only because of the
        ''' XmlInclude on that base.
        ''' </summary>
        Private requesterIDField As String
        
        Private mediaTypeField As String
        
        ''' <summary>
        ''' Decimal offsets and the Integer start-label positions are always serialized, as 0 when
        ''' unset.
        ''' </summary>
        Private xOffsetField As Decimal
        
        Private yOffsetField As Decimal
        
        Private xStartLabelField As Integer
        
        Private yStartLabelField As Integer
        
        Private activationCodeField As String
        
        Private referenceIDField As String
        
        ''' <summary>
        ''' Test and ImageFormat are written as XML attributes on the request element, not as child
        ''' elements. Each is left out when Nothing.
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
        ''' Travels in the SOAP envelope header rather than the body. IsNullable:=False means the
        ''' root element is never written with xsi:nil.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' On read, attributes of the header element that match no other member are collected here,
        ''' and they are written back out, so unknown attributes are not lost.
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
        ''' Holds the operation's return values. The single StampsResponse is at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the service proxy, creates these
        ''' arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StampsResponse
            Get
                ' Throws if the call failed or was cancelled, so results(0) is read only after
                ' success. An error comes out wrapped in a TargetInvocationException, and a cancel
                ' raises InvalidOperationException. Check Error and Cancelled first to avoid the
                ' throw.
                Me.RaiseExceptionIfNecessary
                ' CType from Object gives Nothing for a Nothing element and throws
                ' InvalidCastException for an element of another type.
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
        
        ''' <summary>
        ''' Same layout as GetStampsCompletedEventArgs. Index 0 holds the response.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StampsResponse
            Get
                ' Throws on error or cancel before index 0 is read, as in
                ' GetStampsCompletedEventArgs.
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
        
        ''' <summary>
        ''' Index 0 holds a GeneratedIndiciumResponse, not a StampsResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GeneratedIndiciumResponse
            Get
                ' Throws on error or cancel before index 0 is read.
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
        
        ''' <summary>
        ''' Index 0 holds a StampRatesResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StampRatesResponse
            Get
                ' Throws on error or cancel before index 0 is read.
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
        
        ''' <summary>
        ''' Index 0 holds a StampRatesResponse, as for CalculateStampRates.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StampRatesResponse
            Get
                ' Throws on error or cancel before index 0 is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),StampRatesResponse)
            End Get
        End Property
    End Class
    
End Namespace
