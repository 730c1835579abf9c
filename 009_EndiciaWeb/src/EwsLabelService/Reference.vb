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
    ''' This request is sent to reset a suspended account. It derives from DataValidator and is
    ''' listed in that class's XmlInclude set, so it can be written with an xsi:type naming this
    ''' class. Renaming the class changes both that name and the XML type name taken from XmlType,
    ''' and the service must recognise both. The XmlType namespace is the same on every class in
    ''' this file and must match the service schema, or elements will not bind when sending or
    ''' receiving. DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ResetSuspendedAccountRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' A String left as Nothing is left out of the XML, while an empty String is written as an
        ''' empty element. SerializableAttribute also lets these objects pass through binary
        ''' formatters, which record private field names. Renaming a field such as this one breaks
        ''' reading data saved under the old name.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private accountIDField As String
        
        Private challengeAnswerField As String
        
        Private newPassPhraseField As String
        
        Private tokenRequestedField As Boolean
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
        
        Public Property ChallengeAnswer() As String
            Get
                Return Me.challengeAnswerField
            End Get
            Set
                Me.challengeAnswerField = value
            End Set
        End Property
        
        Public Property NewPassPhrase() As String
            Get
                Return Me.newPassPhraseField
            End Get
            Set
                Me.newPassPhraseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is written as an attribute of the request element, not as a child element. It is a
        ''' Boolean with no matching Specified member, so it is always sent, and False reaches the
        ''' service as an explicit value rather than being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property TokenRequested() As Boolean
            Get
                Return Me.tokenRequestedField
            End Get
            Set
                Me.tokenRequestedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every type in this XmlInclude list can be sent or received where a member or parameter is
    ''' declared as DataValidator. XmlSerializer then writes the actual class with an xsi:type
    ''' attribute that names it. If a subclass is missing from this list, serializing it through a
    ''' DataValidator-typed member fails with an InvalidOperationException saying the type was not
    ''' expected. A new subclass therefore has to be added here as well as declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdatePaymentInfoRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResetSuspendedAccountRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChallengeQuestionRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Address)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LabelRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PostageRateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CommonLabelRequestAndPostageRateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomsInfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomsItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VoidLabelRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RecreditRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DdpRateRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExtraServiceRatesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PicNumberRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LabelNumberRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetAccountFeatureOptInRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangePassPhraseRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PostageRatesRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CloseAccountRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateDhlgmManifestRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DHLeCManifestRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PackageStatusRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RetailAccountsRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UserSignUpRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountCredentials)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreditCard)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CheckingAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PhysicalPickupAddress)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTransactionsListingRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagePickupChangeRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagePickupRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagePickupAvailabilityRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagePickupCancelRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SCANRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundRequest))>  _
    Public Class DataValidator
    End Class
    
    ''' <summary>
    ''' Each instance describes one refunded label inside RefundResponse, where it is written under
    ''' the element name Refund rather than LabelResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelResponse
        
        Private refundStatusField As RefundStatus
        
        Private refundStatusMessageField As String
        
        Private picNumberField As String
        
        ''' <summary>
        ''' TransactionId is a 64-bit Long. A value such as 3,000,000,000 fits here but is above the
        ''' Integer maximum of 2,147,483,647. With Option Strict Off, assigning it to an Integer
        ''' still compiles and then throws an OverflowException at run time.
        ''' </summary>
        Private transactionIdField As Long
        
        Private pieceNumberField As Integer
        
        Public Property RefundStatus() As RefundStatus
            Get
                Return Me.refundStatusField
            End Get
            Set
                Me.refundStatusField = value
            End Set
        End Property
        
        Public Property RefundStatusMessage() As String
            Get
                Return Me.refundStatusMessageField
            End Get
            Set
                Me.refundStatusMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PicNumber, TransactionId and PieceNumber are attributes of the element, while
        ''' RefundStatus and RefundStatusMessage are child elements. A missing TransactionId or
        ''' PieceNumber attribute reads back as 0, the same as a 0 that was actually sent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PicNumber() As String
            Get
                Return Me.picNumberField
            End Get
            Set
                Me.picNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property TransactionId() As Long
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PieceNumber() As Integer
            Get
                Return Me.pieceNumberField
            End Get
            Set
                Me.pieceNumberField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class RefundResponse
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' The getter returns this array itself rather than a copy, so changing its elements
        ''' changes the response.
        ''' </summary>
        Private refundField() As LabelResponse
        
        Private formIdField As String
        
        Private batchIdField As String
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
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
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the element on an array flattens it. Each LabelResponse is written as its own
        ''' Refund element directly under the response, with no wrapping element, and the element
        ''' name comes from here rather than from the class name. A Nothing array and an empty one
        ''' both write no Refund elements, so a reply without them cannot tell the two apart, and
        ''' callers must allow for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Refund")>  _
        Public Property Refund() As LabelResponse()
            Get
                Return Me.refundField
            End Get
            Set
                Me.refundField = value
            End Set
        End Property
        
        Public Property FormId() As String
            Get
                Return Me.formIdField
            End Get
            Set
                Me.formIdField = value
            End Set
        End Property
        
        Public Property BatchId() As String
            Get
                Return Me.batchIdField
            End Get
            Set
                Me.batchIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ContainerLabel
        
        Private containerTrackingNumberField As String
        
        Private containerLabelImageField As String
        
        Public Property ContainerTrackingNumber() As String
            Get
                Return Me.containerTrackingNumberField
            End Get
            Set
                Me.containerTrackingNumberField = value
            End Set
        End Property
        
        Public Property ContainerLabelImage() As String
            Get
                Return Me.containerLabelImageField
            End Get
            Set
                Me.containerLabelImageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class EndOfDayManifest
        
        Private manifestTypeField As ManifestType
        
        Private pickUpCarrierField As String
        
        Private manifestIDField As Integer
        
        Private manifestUrlField As String
        
        ''' <summary>
        ''' With no XmlElement or XmlArray attribute the array is wrapped: an outer ContainerLabels
        ''' element holds one ContainerLabel element per item. Nothing leaves the wrapper out
        ''' entirely, while an empty array writes an empty wrapper.
        ''' </summary>
        Private containerLabelsField() As ContainerLabel
        
        Public Property ManifestType() As ManifestType
            Get
                Return Me.manifestTypeField
            End Get
            Set
                Me.manifestTypeField = value
            End Set
        End Property
        
        Public Property PickUpCarrier() As String
            Get
                Return Me.pickUpCarrierField
            End Get
            Set
                Me.pickUpCarrierField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ManifestID is an Integer, so a missing element reads as 0.
        ''' </summary>
        Public Property ManifestID() As Integer
            Get
                Return Me.manifestIDField
            End Get
            Set
                Me.manifestIDField = value
            End Set
        End Property
        
        Public Property ManifestUrl() As String
            Get
                Return Me.manifestUrlField
            End Get
            Set
                Me.manifestUrlField = value
            End Set
        End Property
        
        Public Property ContainerLabels() As ContainerLabel()
            Get
                Return Me.containerLabelsField
            End Get
            Set
                Me.containerLabelsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class SCANResponse
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private submissionIDField As String
        
        Private sCANFormField As String
        
        Private submissionIdOldField As String
        
        Private scanFormOldField As String
        
        Private excludedItemsField() As String
        
        ''' <summary>
        ''' This is Nothing when the reply has no EndOfDayManifest element, so check it before
        ''' reading ManifestID or ContainerLabels.
        ''' </summary>
        Private endOfDayManifestField As EndOfDayManifest
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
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
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property SubmissionID() As String
            Get
                Return Me.submissionIDField
            End Get
            Set
                Me.submissionIDField = value
            End Set
        End Property
        
        Public Property SCANForm() As String
            Get
                Return Me.sCANFormField
            End Get
            Set
                Me.sCANFormField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SubmissionIdOld and ScanFormOld are separate elements from SubmissionID and SCANForm.
        ''' Each is read only from its own element name, so one pair being filled says nothing about
        ''' the other.
        ''' </summary>
        Public Property SubmissionIdOld() As String
            Get
                Return Me.submissionIdOldField
            End Get
            Set
                Me.submissionIdOldField = value
            End Set
        End Property
        
        Public Property ScanFormOld() As String
            Get
                Return Me.scanFormOldField
            End Get
            Set
                Me.scanFormOldField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wrapper element stays ExcludedItems, but each string is written as an Item child.
        ''' Without XmlArrayItem the children would be named string. Elements that do not match this
        ''' name are skipped during reading, not added to the array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item")>  _
        Public Property ExcludedItems() As String()
            Get
                Return Me.excludedItemsField
            End Get
            Set
                Me.excludedItemsField = value
            End Set
        End Property
        
        Public Property EndOfDayManifest() As EndOfDayManifest
            Get
                Return Me.endOfDayManifestField
            End Get
            Set
                Me.endOfDayManifestField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageWeightRatePair
        
        Private weightField As Double
        
        ''' <summary>
        ''' Rate is Decimal while Weight is Double. Decimal keeps the decimal digits of a price
        ''' exactly: 0.1 + 0.2 gives exactly 0.3 as Decimal, but 0.30000000000000004 as Double.
        ''' Passing rates through Double before adding them can make totals fail equality checks.
        ''' </summary>
        Private rateField As Decimal
        
        Public Property Weight() As Double
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRateTable
        
        Private mailClassField As String
        
        Private zoneField As String
        
        Private intraBMCField As String
        
        Private pricingField As String
        
        Private postageField() As PostageWeightRatePair
        
        Public Property MailClass() As String
            Get
                Return Me.mailClassField
            End Get
            Set
                Me.mailClassField = value
            End Set
        End Property
        
        Public Property Zone() As String
            Get
                Return Me.zoneField
            End Get
            Set
                Me.zoneField = value
            End Set
        End Property
        
        Public Property IntraBMC() As String
            Get
                Return Me.intraBMCField
            End Get
            Set
                Me.intraBMCField = value
            End Set
        End Property
        
        Public Property Pricing() As String
            Get
                Return Me.pricingField
            End Get
            Set
                Me.pricingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same flattening as RefundResponse.Refund: each weight and rate pair is its own Postage
        ''' element under the table. Nothing here sorts the pairs or removes repeated weights, so
        ''' the array keeps the order it was read in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Postage")>  _
        Public Property Postage() As PostageWeightRatePair()
            Get
                Return Me.postageField
            End Get
            Set
                Me.postageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRateTableResponse
        
        ''' <summary>
        ''' An Integer Status always has a value. If the service leaves the element out it reads as
        ''' 0, so 0 alone does not show that a status was sent. ErrorMessage, by contrast, stays
        ''' Nothing when it is absent.
        ''' </summary>
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private zoneField As String
        
        Private postagePriceField As PostageRateTable
        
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
        
        Public Property Zone() As String
            Get
                Return Me.zoneField
            End Get
            Set
                Me.zoneField = value
            End Set
        End Property
        
        Public Property PostagePrice() As PostageRateTable
            Get
                Return Me.postagePriceField
            End Get
            Set
                Me.postagePriceField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupCancelResponse
        
        ''' <summary>
        ''' Same as PostageRateTableResponse.Status: a missing element reads as 0.
        ''' </summary>
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private confirmationNumberField As String
        
        Private pickupStatusField As String
        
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
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
        
        Public Property PickupStatus() As String
            Get
                Return Me.pickupStatusField
            End Get
            Set
                Me.pickupStatusField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupResponse
        
        ''' <summary>
        ''' Same as PostageRateTableResponse.Status: a missing element reads as 0.
        ''' </summary>
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private confirmationNumberField As String
        
        ''' <summary>
        ''' The pickup details arrive as a nested element. This property is Nothing when the service
        ''' leaves that element out, so check it before reading DayOfWeek, Date or CarrierRoute.
        ''' </summary>
        Private packagePickupField As PackagePickup
        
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
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
        
        Public Property PackagePickup() As PackagePickup
            Get
                Return Me.packagePickupField
            End Get
            Set
                Me.packagePickupField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickup
        
        Private dayOfWeekField As String
        
        ''' <summary>
        ''' The day and date are plain strings, so the serializer does no parsing or format
        ''' checking. Any text the service sends is kept as is, and callers must parse it
        ''' themselves.
        ''' </summary>
        Private dateField As String
        
        Private carrierRouteField As String
        
        Public Property DayOfWeek() As String
            Get
                Return Me.dayOfWeekField
            End Get
            Set
                Me.dayOfWeekField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a Visual Basic keyword, so the property name is bracketed. The brackets are not
        ''' part of the name, and the element is still written as Date.
        ''' </summary>
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        Public Property CarrierRoute() As String
            Get
                Return Me.carrierRouteField
            End Get
            Set
                Me.carrierRouteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupAvailabilityResponse
        
        ''' <summary>
        ''' Same as PostageRateTableResponse.Status: a missing element reads as 0.
        ''' </summary>
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private packagePickupField As PackagePickup
        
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
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property PackagePickup() As PackagePickup
            Get
                Return Me.packagePickupField
            End Get
            Set
                Me.packagePickupField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupChangeResponse
        
        ''' <summary>
        ''' Same as PostageRateTableResponse.Status: a missing element reads as 0.
        ''' </summary>
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private confirmationNumberField As String
        
        Private packagePickupField As PackagePickup
        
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
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
        
        Public Property PackagePickup() As PackagePickup
            Get
                Return Me.packagePickupField
            End Get
            Set
                Me.packagePickupField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionsResponseOptions
        
        ''' <summary>
        ''' Both bounds are string attributes. A bound left as Nothing is left out of the element
        ''' rather than sent empty.
        ''' </summary>
        Private startDateTimeField As String
        
        Private endDateTimeField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property StartDateTime() As String
            Get
                Return Me.startDateTimeField
            End Get
            Set
                Me.startDateTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property EndDateTime() As String
            Get
                Return Me.endDateTimeField
            End Get
            Set
                Me.endDateTimeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ActualService
        
        Private deliveryConfirmationField As String
        
        Private insuredMailField As String
        
        ''' <summary>
        ''' Both values are string attributes on the ActualService element. A value the reply leaves
        ''' out reads as Nothing rather than as a default.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property DeliveryConfirmation() As String
            Get
                Return Me.deliveryConfirmationField
            End Get
            Set
                Me.deliveryConfirmationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property InsuredMail() As String
            Get
                Return Me.insuredMailField
            End Get
            Set
                Me.insuredMailField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DisputeDetails
        
        Private disputeStatusField As DisputeStatus
        
        ''' <summary>
        ''' Both dispute dates are text exactly as received, with no parsing or checking of order.
        ''' </summary>
        Private disputeCreateDateField As String
        
        Private disputeLastUpdateDateField As String
        
        Public Property DisputeStatus() As DisputeStatus
            Get
                Return Me.disputeStatusField
            End Get
            Set
                Me.disputeStatusField = value
            End Set
        End Property
        
        Public Property DisputeCreateDate() As String
            Get
                Return Me.disputeCreateDateField
            End Get
            Set
                Me.disputeCreateDateField = value
            End Set
        End Property
        
        Public Property DisputeLastUpdateDate() As String
            Get
                Return Me.disputeLastUpdateDateField
            End Get
            Set
                Me.disputeLastUpdateDateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackageInfo
        
        Private actualPackageTypeField As String
        
        ''' <summary>
        ''' Weight and dimensions are strings, so their units and number format are whatever the
        ''' service sends, and no range is enforced when reading.
        ''' </summary>
        Private actualWeightField As String
        
        Private actualLengthField As String
        
        Private actualWidthField As String
        
        Private actualHeightField As String
        
        Public Property ActualPackageType() As String
            Get
                Return Me.actualPackageTypeField
            End Get
            Set
                Me.actualPackageTypeField = value
            End Set
        End Property
        
        Public Property ActualWeight() As String
            Get
                Return Me.actualWeightField
            End Get
            Set
                Me.actualWeightField = value
            End Set
        End Property
        
        Public Property ActualLength() As String
            Get
                Return Me.actualLengthField
            End Get
            Set
                Me.actualLengthField = value
            End Set
        End Property
        
        Public Property ActualWidth() As String
            Get
                Return Me.actualWidthField
            End Get
            Set
                Me.actualWidthField = value
            End Set
        End Property
        
        Public Property ActualHeight() As String
            Get
                Return Me.actualHeightField
            End Get
            Set
                Me.actualHeightField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Each nested object below is a separate child element. Any of them reads back as Nothing when
    ''' the service leaves it out, so check it before reading its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Adjustment
        
        ''' <summary>
        ''' Statuses and nested objects are read only from elements with these exact names, and
        ''' elements with other names are skipped.
        ''' </summary>
        Private adjustmentStatusField As AdjustmentStatus
        
        Private dateAdjustmentProcessedField As String
        
        Private dateRecordedField As String
        
        Private actualTrackingNumberField As String
        
        Private actualFromZIPCodeField As String
        
        Private actualToCountryField As String
        
        Private actualToZipField As String
        
        Private actualMailClassField As String
        
        ''' <summary>
        ''' This is kept as text, not as a number, so a value that would not parse as Decimal still
        ''' reads in without error. Any arithmetic has to parse it first.
        ''' </summary>
        Private adjustedAmountField As String
        
        Private actualPackageInfoField As PackageInfo
        
        Private disputeField As DisputeDetails
        
        Private actualServiceField As ActualService
        
        Public Property AdjustmentStatus() As AdjustmentStatus
            Get
                Return Me.adjustmentStatusField
            End Get
            Set
                Me.adjustmentStatusField = value
            End Set
        End Property
        
        Public Property DateAdjustmentProcessed() As String
            Get
                Return Me.dateAdjustmentProcessedField
            End Get
            Set
                Me.dateAdjustmentProcessedField = value
            End Set
        End Property
        
        Public Property DateRecorded() As String
            Get
                Return Me.dateRecordedField
            End Get
            Set
                Me.dateRecordedField = value
            End Set
        End Property
        
        Public Property ActualTrackingNumber() As String
            Get
                Return Me.actualTrackingNumberField
            End Get
            Set
                Me.actualTrackingNumberField = value
            End Set
        End Property
        
        Public Property ActualFromZIPCode() As String
            Get
                Return Me.actualFromZIPCodeField
            End Get
            Set
                Me.actualFromZIPCodeField = value
            End Set
        End Property
        
        Public Property ActualToCountry() As String
            Get
                Return Me.actualToCountryField
            End Get
            Set
                Me.actualToCountryField = value
            End Set
        End Property
        
        Public Property ActualToZip() As String
            Get
                Return Me.actualToZipField
            End Get
            Set
                Me.actualToZipField = value
            End Set
        End Property
        
        Public Property ActualMailClass() As String
            Get
                Return Me.actualMailClassField
            End Get
            Set
                Me.actualMailClassField = value
            End Set
        End Property
        
        Public Property AdjustedAmount() As String
            Get
                Return Me.adjustedAmountField
            End Get
            Set
                Me.adjustedAmountField = value
            End Set
        End Property
        
        Public Property ActualPackageInfo() As PackageInfo
            Get
                Return Me.actualPackageInfoField
            End Get
            Set
                Me.actualPackageInfoField = value
            End Set
        End Property
        
        Public Property Dispute() As DisputeDetails
            Get
                Return Me.disputeField
            End Get
            Set
                Me.disputeField = value
            End Set
        End Property
        
        Public Property ActualService() As ActualService
            Get
                Return Me.actualServiceField
            End Get
            Set
                Me.actualServiceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Refund details for one transaction, as read from the service. Dates and the amount are kept
    ''' as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionRefundDetails
        
        Private refundRequestedDateTimeField As String
        
        Private refundRequestTypeField As RefundType
        
        Private refundRequestedByField As String
        
        ''' <summary>
        ''' Nothing here means the service sent no status, or sent it as nil.
        ''' </summary>
        Private refundStatusField As System.Nullable(Of TransactionRefundStatus)
        
        Private refundProcessedDateTimeField As String
        
        ''' <summary>
        ''' As with Adjustment.AdjustedAmount, this is text and must be parsed before it is used as
        ''' an amount.
        ''' </summary>
        Private refundedAmountField As String
        
        Public Property RefundRequestedDateTime() As String
            Get
                Return Me.refundRequestedDateTimeField
            End Get
            Set
                Me.refundRequestedDateTimeField = value
            End Set
        End Property
        
        Public Property RefundRequestType() As RefundType
            Get
                Return Me.refundRequestTypeField
            End Get
            Set
                Me.refundRequestTypeField = value
            End Set
        End Property
        
        Public Property RefundRequestedBy() As String
            Get
                Return Me.refundRequestedByField
            End Get
            Set
                Me.refundRequestedByField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing value go out as a RefundStatus element marked xsi:nil="true"
        ''' instead of being dropped, and a nil element read back gives Nothing. Nullable(Of T) only
        ''' accepts a value type, so without the wrapper a missing status would look the same as the
        ''' type's default value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RefundStatus() As System.Nullable(Of TransactionRefundStatus)
            Get
                Return Me.refundStatusField
            End Get
            Set
                Me.refundStatusField = value
            End Set
        End Property
        
        Public Property RefundProcessedDateTime() As String
            Get
                Return Me.refundProcessedDateTimeField
            End Get
            Set
                Me.refundProcessedDateTimeField = value
            End Set
        End Property
        
        Public Property RefundedAmount() As String
            Get
                Return Me.refundedAmountField
            End Get
            Set
                Me.refundedAmountField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionStatus
        
        Private statusEventField As String
        
        Private statusDescriptionField As String
        
        Private deliveryDateTimeField As String
        
        Public Property StatusEvent() As String
            Get
                Return Me.statusEventField
            End Get
            Set
                Me.statusEventField = value
            End Set
        End Property
        
        Public Property StatusDescription() As String
            Get
                Return Me.statusDescriptionField
            End Get
            Set
                Me.statusDescriptionField = value
            End Set
        End Property
        
        Public Property DeliveryDateTime() As String
            Get
                Return Me.deliveryDateTimeField
            End Get
            Set
                Me.deliveryDateTimeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class AddressLines
        
        Private addressLine1Field As String
        
        Private addressLine2Field As String
        
        Public Property AddressLine1() As String
            Get
                Return Me.addressLine1Field
            End Get
            Set
                Me.addressLine1Field = value
            End Set
        End Property
        
        Public Property AddressLine2() As String
            Get
                Return Me.addressLine2Field
            End Get
            Set
                Me.addressLine2Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionAddress
        
        Private companyField As String
        
        Private nameField As String
        
        Private phoneField As String
        
        Private emailField As String
        
        ''' <summary>
        ''' The two street lines are nested in their own AddressLines element rather than sitting
        ''' beside City and State. A Nothing AddressLines therefore leaves out both lines at once.
        ''' </summary>
        Private addressLinesField As AddressLines
        
        Private cityField As String
        
        Private stateField As String
        
        Private postalCodeField As String
        
        ''' <summary>
        ''' Zip4 is its own element, separate from PostalCode, and nothing here combines the two.
        ''' </summary>
        Private zip4Field As String
        
        Private countryField As String
        
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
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
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property AddressLines() As AddressLines
            Get
                Return Me.addressLinesField
            End Get
            Set
                Me.addressLinesField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        Public Property Zip4() As String
            Get
                Return Me.zip4Field
            End Get
            Set
                Me.zip4Field = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
    End Class
    
End Namespace
