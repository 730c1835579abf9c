' Defines the request messages for a label web service, each a plain data holder whose properties
' only read and write a private backing field, with no checks or conversions of their own. A
' caller fills in an instance and XmlSerializer turns it into XML in the service's namespace,
' using each property name as the element name except where attributes rename array items or move
' a value into an XML attribute. Every class inherits DataValidator, so any validation must come
' from that base class rather than from these setters. The classes share no state, and the order
' in which properties are set does not change the result. Option Strict Off lets implicit
' narrowing conversions and late binding compile anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EwsLabelService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackageStatusRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Backing field for RequesterID. Left as Nothing, XmlSerializer omits the element instead
        ''' of writing an empty one, and the same holds for every string field below.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Holds a reference, not a copy, so one CertifiedIntermediary instance can be attached to
        ''' several requests, and changes made to it after assignment show up in each of them.
        ''' </summary>
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' Stays Nothing unless set. Nothing here drops the whole RequestOptions element from the
        ''' output.
        ''' </summary>
        Private requestOptionsField As PackageStatusRequestOptions
        
        ''' <summary>
        ''' The four identifier arrays are independent; the class does not require any of them to be
        ''' filled or limit how many are sent.
        ''' </summary>
        Private picNumbersField() As String
        
        Private pieceNumbersField() As String
        
        Private transactionIdsField() As String
        
        Private referenceIdsField() As String
        
        '''<remarks/>
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                ' Stores the caller's string as given, with no trimming, length check or format
                ' check.
                Me.requesterIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestOptions() As PackageStatusRequestOptions
            Get
                Return Me.requestOptionsField
            End Get
            Set
                Me.requestOptionsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("PicNumber")>  _
        Public Property PicNumbers() As String()
            Get
                ' Returns the stored array itself, so a caller that edits its elements changes
                ' what this request will serialize.
                Return Me.picNumbersField
            End Get
            Set
                ' Keeps the caller's array reference without copying it. For example, setting
                ' {"A","B"} and then changing the caller's first element to "C" makes the XML
                ' carry PicNumber elements C and B inside PicNumbers.
                Me.picNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("PieceNumber")>  _
        Public Property PieceNumbers() As String()
            Get
                ' Same pass-through as PicNumbers; items are written as PieceNumber elements under
                ' PieceNumbers.
                Return Me.pieceNumbersField
            End Get
            Set
                Me.pieceNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionId")>  _
        Public Property TransactionIds() As String()
            Get
                ' Items are written as TransactionId elements. A Nothing array omits the wrapper
                ' element, while an empty array writes an empty wrapper.
                Return Me.transactionIdsField
            End Get
            Set
                Me.transactionIdsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("ReferenceId")>  _
        Public Property ReferenceIds() As String()
            Get
                ' Items are written as ReferenceId elements inside a ReferenceIds wrapper.
                Return Me.referenceIdsField
            End Get
            Set
                Me.referenceIdsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DHLeCManifestRequest
        Inherits DataValidator
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' An enum is a value type, so this field is never Nothing. XmlSerializer always writes it,
        ''' and a request whose Type was never set sends the member whose value is zero.
        ''' </summary>
        Private typeField As RequestType
        
        ''' <summary>
        ''' The time stamp is kept as text. Its format is passed through unchanged, so whatever
        ''' string the caller supplies is what the service receives.
        ''' </summary>
        Private tokenTimeStampField As String
        
        ''' <summary>
        ''' Nested parameters object. Left Nothing, the ManifestParameters element is omitted
        ''' entirely.
        ''' </summary>
        Private manifestParametersField As DHLeCManifestRequestParameters
        
        Private manifestIDField As String
        
        '''<remarks/>
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Type]() As RequestType
            Get
                Return Me.typeField
            End Get
            Set
                ' Type is bracketed in its declaration because Type is a Visual Basic keyword; the
                ' serialized element name is still Type.
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TokenTimeStamp() As String
            Get
                Return Me.tokenTimeStampField
            End Get
            Set
                Me.tokenTimeStampField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ManifestParameters() As DHLeCManifestRequestParameters
            Get
                Return Me.manifestParametersField
            End Get
            Set
                Me.manifestParametersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ManifestID() As String
            Get
                Return Me.manifestIDField
            End Get
            Set
                Me.manifestIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CreateDhlgmManifestRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' The only field in this class, so this request carries just the intermediary and nothing
        ''' else.
        ''' </summary>
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        '''<remarks/>
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CloseAccountRequest
        Inherits DataValidator
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' Value-type enum, so it is always serialized. An unset value sends the zero member of
        ''' CloseAccountReasons.
        ''' </summary>
        Private reasonsForClosingField As CloseAccountReasons
        
        ''' <summary>
        ''' Free text sent alongside ReasonsForClosing. The class does not tie the two values
        ''' together or require either one.
        ''' </summary>
        Private descriptiveReasonField As String
        
        ''' <summary>
        ''' Backing field for the ResponseVersion attribute. A Nothing value leaves the attribute
        ''' off the request element.
        ''' </summary>
        Private responseVersionField As String
        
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
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReasonsForClosing() As CloseAccountReasons
            Get
                Return Me.reasonsForClosingField
            End Get
            Set
                Me.reasonsForClosingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DescriptiveReason() As String
            Get
                Return Me.descriptiveReasonField
            End Get
            Set
                Me.descriptiveReasonField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ResponseVersion() As String
            Get
                ' Because of XmlAttribute, this value appears as an attribute on the request's own
                ' element rather than as a child element.
                Return Me.responseVersionField
            End Get
            Set
                Me.responseVersionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class UpdatePaymentInfoRequest
        Inherits DataValidator

        Private requesterIDField As String

        Private requestIDField As String

        Private certifiedIntermediaryField As CertifiedIntermediary

        ''' <summary>
        ''' Credit card and ACH updates are separate fields. The class lets both, one or neither be
        ''' set, and each one that is not Nothing is serialized.
        ''' </summary>
        Private updateCreditCardInfoField As UpdateCreditCardInformation

        Private updateACHInfoField As UpdateACHInformation

        ''' <summary>
        ''' Like the one in CloseAccountRequest, this field is written as an XML attribute instead
        ''' of a child element.
        ''' </summary>
        Private responseVersionField As String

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
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property

        '''<remarks/>
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property

        '''<remarks/>
        Public Property UpdateCreditCardInfo() As UpdateCreditCardInformation
            Get
                Return Me.updateCreditCardInfoField
            End Get
            Set
                ' Keeps the caller's object reference, so later edits to that object change this
                ' request's payload too.
                Me.updateCreditCardInfoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property UpdateACHInfo() As UpdateACHInformation
            Get
                Return Me.updateACHInfoField
            End Get
            Set
                ' Assigning Nothing removes the UpdateACHInfo element from the serialized request.
                Me.updateACHInfoField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ResponseVersion() As String
            Get
                ' Serialized as an attribute of the UpdatePaymentInfoRequest element.
                Return Me.responseVersionField
            End Get
            Set
                Me.responseVersionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class SetAccountFeatureOptInRequest
        Inherits DataValidator
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' Plain text code; no list of allowed values is checked here.
        ''' </summary>
        Private featureCodeField As String
        
        ''' <summary>
        ''' Boolean defaults to False and is always serialized. A request built without setting
        ''' Enable therefore asks for the feature to be turned off.
        ''' </summary>
        Private enableField As Boolean
        
        ''' <summary>
        ''' Also defaults to False and is always sent, so acceptance must be set explicitly before
        ''' sending.
        ''' </summary>
        Private acceptTermsAndConditionsField As Boolean
        
        '''<remarks/>
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FeatureCode() As String
            Get
                Return Me.featureCodeField
            End Get
            Set
                Me.featureCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Enable() As Boolean
            Get
                Return Me.enableField
            End Get
            Set
                ' A direct assignment; it does not check whether AcceptTermsAndConditions is also
                ' True when Enable is set.
                Me.enableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AcceptTermsAndConditions() As Boolean
            Get
                Return Me.acceptTermsAndConditionsField
            End Get
            Set
                ' Independent of Enable. Each Boolean reaches the XML exactly as last assigned.
                Me.acceptTermsAndConditionsField = value
            End Set
        End Property
    End Class
    
End Namespace
