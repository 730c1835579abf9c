Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace EwsLabelService

    ''' <summary>
    ''' The message types the proxy class and the DataValidator XmlInclude list name that no other
    ''' file of this folder holds. Members are those the forms and _EndiciaWeb fill or read; the
    ''' types no code here sends stay empty. Elements are written in member order.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class AccountStatusRequest
        Inherits DataValidator
        Public Property RequesterID As String
        Public Property RequestID As String
        Public Property CertifiedIntermediary As CertifiedIntermediary
    End Class

    ''' <summary>
    ''' The account as the service reports it in AccountStatusResponse and RecreditRequestResponse;
    ''' the balances are shown with ToString("C").
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class CertifiedIntermediaryStatus
        Public Property AccountID As String
        Public Property PostageBalance As Decimal
        Public Property AscendingBalance As Decimal
        Public Property AccountStatus As String
        Public Property DeviceID As String
    End Class

    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class AccountStatusResponse
        Public Property Status As Integer
        Public Property ErrorMessage As String
        Public Property RequesterID As String
        Public Property RequestID As String
        Public Property CertifiedIntermediary As CertifiedIntermediaryStatus
    End Class

    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class RecreditRequest
        Inherits DataValidator
        Public Property RequesterID As String
        Public Property RequestID As String
        Public Property CertifiedIntermediary As CertifiedIntermediary
        Public Property RecreditAmount As String
    End Class

    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class RecreditRequestResponse
        Public Property Status As Integer
        Public Property ErrorMessage As String
        Public Property RequesterID As String
        Public Property RequestID As String
        Public Property CertifiedIntermediary As CertifiedIntermediaryStatus
    End Class

    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class ChangePassPhraseRequest
        Inherits DataValidator
        Public Property RequesterID As String
        Public Property RequestID As String
        Public Property CertifiedIntermediary As CertifiedIntermediary
        Public Property NewPassPhrase As String
    End Class

    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class CommonLabelRequestAndPostageRateRequest
        Inherits DataValidator
    End Class

    ''' <summary>
    ''' One label. The label settings travel as attributes of the request element, the rest as
    ''' elements; a member left Nothing is omitted.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class LabelRequest
        Inherits CommonLabelRequestAndPostageRateRequest
        Public Property RequesterID As String
        Public Property AccountID As String
        Public Property PassPhrase As String
        Public Property MailClass As String
        Public Property WeightOz As Double
        Public Property MailpieceShape As String
        Public Property MailpieceDimensions As Dimensions
        Public Property Value As Double
        Public Property PartnerCustomerID As String
        Public Property PartnerTransactionID As String
        Public Property ToName As String
        Public Property ToCompany As String
        Public Property ToAddress1 As String
        Public Property ToAddress2 As String
        Public Property ToCity As String
        Public Property ToState As String
        Public Property ToPostalCode As String
        Public Property ToCountry As String
        Public Property ToCountryCode As String
        Public Property ToPhone As String
        Public Property ToEMail As String
        Public Property FromName As String
        Public Property FromCompany As String
        Public Property ReturnAddress1 As String
        Public Property ReturnAddress2 As String
        Public Property FromCity As String
        Public Property FromState As String
        Public Property FromPostalCode As String
        Public Property FromPhone As String
        Public Property FromEMail As String
        Public Property IntegratedFormType As String
        Public Property CustomsInfo As CustomsInfo
        Public Property GXGFedexTrackingNumber As String
        Public Property GXGUSPSTrackingNumber As String
        Public Property PrintConsolidatorLabel As String
        <XmlAttribute()> Public Property Test As String
        <XmlAttribute()> Public Property LabelType As String
        <XmlAttribute()> Public Property LabelSubtype As String
        <XmlAttribute()> Public Property LabelSize As String
        <XmlAttribute()> Public Property ImageFormat As String
    End Class

    ''' <summary>
    ''' The customs declaration of a label request (the LabelService twin of CustomsInfo1).
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class CustomsInfo
        Inherits DataValidator
        Public Property ContentsType As String
        Public Property ContentsExplanation As String
        Public Property InvoiceNumber As String
        Public Property CustomsItems As CustomsItem()
    End Class

    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class CustomsItem
        Inherits DataValidator
        Public Property Description As String
        Public Property Quantity As Integer
        Public Property Weight As Decimal
        Public Property Value As Decimal
        Public Property CountryOfOrigin As String
    End Class

    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class PostageRateRequest
        Inherits CommonLabelRequestAndPostageRateRequest
    End Class

    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class PostageRatesRequest
        Inherits DataValidator
    End Class

    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class PostageRateResponse
    End Class

    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class ChallengeQuestionRequest
        Inherits DataValidator
    End Class

    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class VoidLabelRequest
        Inherits DataValidator
    End Class

    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class DdpRateRequest
        Inherits DataValidator
    End Class

    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class GetExtraServiceRatesRequest
        Inherits DataValidator
    End Class

    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class PicNumberRequest
        Inherits DataValidator
    End Class

    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class LabelNumberRequest
        Inherits DataValidator
    End Class

    Public Class ResetSuspendedAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ResetSuspendedAccountRequestResponse
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), ResetSuspendedAccountRequestResponse)
            End Get
        End Property
    End Class
End Namespace
