' Declares the XML message types for a label web service, together with the completion-argument
' classes and delegates used by its asynchronous calls. Request types inherit DataValidator, whose
' XmlInclude list names every subtype for XmlSerializer in advance, so any of them can be written
' where the base type is declared. Reply types are plain property bags that XmlSerializer fills by
' matching child elements and attributes to property names. The message classes and enums share
' one XML namespace through XmlTypeAttribute, except DataValidator1, CustomsItem1 and
' CustomsInfo1, which use the same local names under a second namespace. Each CompletedEventArgs
' class keeps the results array of one finished call, and its Result property rethrows a stored
' error or cancellation before casting the first element to the reply type that the matching
' delegate passes to handlers. With Option Strict Off, implicit narrowing conversions and late
' binding compile without complaint in this file.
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
    ''' Request body for resetting a suspended account. It inherits DataValidator and is named in
    ''' that class's XmlInclude list, so XmlSerializer can write it where a DataValidator is
    ''' declared and tags it with xsi:type. Its string members become child elements named after the
    ''' properties, and a string left Nothing produces no element. TokenRequested is the only
    ''' attribute. Because it is a Boolean it is written on every serialization, so an untouched
    ''' instance still sends a false value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ResetSuspendedAccountRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' RequesterID and RequestID are independent strings: the class never fills, copies or
        ''' compares them, so whatever the caller sets is sent unchanged.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private accountIDField As String
        
        ''' <summary>
        ''' The answer text is held exactly as the caller set it; nothing in this class trims,
        ''' normalises or checks it before it becomes element text.
        ''' </summary>
        Private challengeAnswerField As String
        
        ''' <summary>
        ''' The new pass phrase is written as ordinary element text, like every other string member
        ''' here; no length or format rule is applied in this class.
        ''' </summary>
        Private newPassPhraseField As String
        
        ''' <summary>
        ''' Defaults to False. As a non-nullable Boolean with no matching Specified flag it is
        ''' serialized on every request, so leaving it unset still sends TokenRequested="false".
        ''' </summary>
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
        ''' XmlAttribute moves this value onto the element that holds the request instead of a child
        ''' element; XmlSerializer writes it in XML Boolean form, lowercase true or false.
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
    ''' Empty base class whose only job is the XmlInclude list above it. XmlSerializer must know
    ''' every subtype when it is built. A class that inherits DataValidator but is missing from the
    ''' list makes serialization throw InvalidOperationException ("type was not expected") when an
    ''' instance is passed where DataValidator is declared. Adding a new request class therefore
    ''' also means adding an XmlInclude line here. Intermediate bases such as
    ''' CommonLabelRequestAndPostageRateRequest are listed alongside their subclasses LabelRequest
    ''' and PostageRateRequest.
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
    ''' One refund outcome inside RefundResponse, which holds an array of these as repeated Refund
    ''' elements. The identifiers PicNumber, TransactionId and PieceNumber are attributes of the
    ''' entry, while the status and message are child elements. TransactionId is a Long and
    ''' PieceNumber an Integer. An entry read without those attributes therefore reports 0 for them,
    ''' and when an entry is written both are emitted even if never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelResponse
        
        ''' <summary>
        ''' Enum member read by name. A reply carrying a name that RefundStatus does not declare
        ''' makes deserialization throw InvalidOperationException. When the element is absent the
        ''' field keeps the enum's zero value, Approved, so a missing status reads the same as an
        ''' approved one.
        ''' </summary>
        Private refundStatusField As RefundStatus
        
        ''' <summary>
        ''' Free text from the reply, kept as a string; no property of the class derives it from
        ''' RefundStatus.
        ''' </summary>
        Private refundStatusMessageField As String
        
        ''' <summary>
        ''' Stored as a string, so leading zeros and any non-digit characters in the identifier
        ''' survive unchanged.
        ''' </summary>
        Private picNumberField As String
        
        ''' <summary>
        ''' A Long, so identifiers above Integer's 2,147,483,647 fit.
        ''' LabelRequestResponse.TransactionID is only an Integer, so copying a value from here into
        ''' that class needs an explicit narrowing conversion.
        ''' </summary>
        Private transactionIdField As Long
        
        ''' <summary>
        ''' Integer piece number; 0 when the attribute is missing from the reply.
        ''' </summary>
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
        ''' Attribute form: the value appears as PicNumber="..." on the Refund element rather than
        ''' as a nested element.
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
        
        ''' <summary>
        ''' Written as an attribute in invariant number format; reading a value that does not parse
        ''' as a Long makes deserialization fail.
        ''' </summary>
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
    
    ''' <summary>
    ''' Reply to a refund request. ErrorMessage, RequesterID, RequestID, FormId and BatchId are
    ''' optional strings that stay Nothing when their elements are absent. Refund collects every
    ''' Refund child element into an array of LabelResponse, one entry per element, in document
    ''' order. The class makes no link between ErrorMessage and the individual entries; a caller has
    ''' to inspect both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class RefundResponse
        
        ''' <summary>
        ''' Message text from the service. The class attaches no meaning to Nothing versus an empty
        ''' string; both can occur, depending on whether the element is present.
        ''' </summary>
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Array field backing Refund; each element of the reply becomes one LabelResponse.
        ''' </summary>
        Private refundField() As LabelResponse
        
        ''' <summary>
        ''' Kept as text; the class does not parse FormId or BatchId as numbers.
        ''' </summary>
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
        ''' XmlElement gives the items the name Refund and drops the wrapper element. The entries
        ''' are therefore direct children of the response, as in &lt;Refund .../&gt;&lt;Refund
        ''' .../&gt;, instead of being nested inside a &lt;Refund&gt; list element.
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
    
    ''' <summary>
    ''' One container label returned inside an EndOfDayManifest. Both members are strings, so any
    ''' decoding of the label image is left to whoever reads ContainerLabelImage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ContainerLabel
        
        ''' <summary>
        ''' Tracking number kept as text so its exact characters, including leading zeros, are
        ''' preserved.
        ''' </summary>
        Private containerTrackingNumberField As String
        
        ''' <summary>
        ''' Image content as delivered in the element text. This class performs no base64 or other
        ''' decoding.
        ''' </summary>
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
    
    ''' <summary>
    ''' Manifest section of SCANResponse. ContainerLabels carries no XmlElement attribute, so its
    ''' items sit inside a ContainerLabels wrapper element, unlike the flattened arrays of
    ''' RefundResponse or PostageRateTable. When ManifestID or ManifestType is missing from the
    ''' reply, ManifestID reads 0 and ManifestType reads All, the first member of its enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class EndOfDayManifest
        
        ''' <summary>
        ''' Enum field; names from the reply must match ManifestType members exactly, or
        ''' deserialization throws.
        ''' </summary>
        Private manifestTypeField As ManifestType
        
        Private pickUpCarrierField As String
        
        ''' <summary>
        ''' Integer, so 0 is ambiguous between "absent" and an actual zero identifier; the class has
        ''' no Specified flag to tell them apart.
        ''' </summary>
        Private manifestIDField As Integer
        
        ''' <summary>
        ''' URL text kept as an opaque string; nothing here validates or fetches it.
        ''' </summary>
        Private manifestUrlField As String
        
        ''' <summary>
        ''' Array of ContainerLabel read from the ContainerLabels wrapper; the array length is
        ''' however many labels the wrapper holds.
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
        
        ''' <summary>
        ''' Unlike flattened arrays, this property maps to a wrapper element whose children are the
        ''' individual label elements, named from the item type.
        ''' </summary>
        Public Property ContainerLabels() As ContainerLabel()
            Get
                Return Me.containerLabelsField
            End Get
            Set
                Me.containerLabelsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a SCAN form request. Besides the current SubmissionID and SCANForm it carries
    ''' SubmissionIdOld and ScanFormOld, each read from its own element. Nothing in the class
    ''' relates the current pair to the old pair. ExcludedItems is read from an ExcludedItems
    ''' wrapper whose Item children are plain strings. EndOfDayManifest is a nested object that
    ''' stays Nothing when the reply lacks that element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class SCANResponse
        
        ''' <summary>
        ''' Error text from the service; stays Nothing when no ErrorMessage element is present.
        ''' </summary>
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Submission identifier as text; compare SubmissionIdOld, which is a separate element with
        ''' no link in code.
        ''' </summary>
        Private submissionIDField As String
        
        ''' <summary>
        ''' Form content as a string; the class does not interpret its encoding.
        ''' </summary>
        Private sCANFormField As String
        
        ''' <summary>
        ''' Separate member read from SubmissionIdOld; the differing capitalisation (Id versus ID)
        ''' matters, because element names are matched case-sensitively.
        ''' </summary>
        Private submissionIdOldField As String
        
        ''' <summary>
        ''' Read from the ScanFormOld element; its casing differs from SCANForm, and XML names are
        ''' case-sensitive, so the two never cross-fill.
        ''' </summary>
        Private scanFormOldField As String
        
        ''' <summary>
        ''' One string per Item element inside the ExcludedItems wrapper.
        ''' </summary>
        Private excludedItemsField() As String
        
        ''' <summary>
        ''' Nested manifest object; Nothing when the reply omits it, so callers must check before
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
        ''' Names the inner elements Item while the outer element keeps the property name. For
        ''' example,
        ''' &lt;ExcludedItems&gt;&lt;Item&gt;A&lt;/Item&gt;&lt;Item&gt;B&lt;/Item&gt;&lt;/ExcludedItems&gt;
        ''' becomes an array of two strings, "A" and "B".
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
        
        ''' <summary>
        ''' The property has the same name as its type; VB resolves the As clause to the class, and
        ''' XmlSerializer uses EndOfDayManifest as the element name.
        ''' </summary>
        Public Property EndOfDayManifest() As EndOfDayManifest
            Get
                Return Me.endOfDayManifestField
            End Get
            Set
                Me.endOfDayManifestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One weight/rate point of a rate table. Weight is a Double and Rate a Decimal, so a rate such
    ''' as 7.35 keeps its exact cents while the weight follows binary floating point. Both are value
    ''' types, so each pair writes both elements even when they are zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageWeightRatePair
        
        ''' <summary>
        ''' Double: values such as 0.1 are approximated, so compare weights with a tolerance rather
        ''' than with equality.
        ''' </summary>
        Private weightField As Double
        
        ''' <summary>
        ''' Decimal keeps currency amounts exact; adding three rates of 0.10 gives exactly 0.30.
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
    
    ''' <summary>
    ''' A rate table for one mail class and zone. MailClass, Zone, IntraBMC and Pricing are strings
    ''' taken as sent. Postage is a flat run of Postage elements directly under the table, one
    ''' PostageWeightRatePair per element. The class does not sort the pairs or check that weights
    ''' increase, so any lookup by weight must not assume an order the reply did not provide.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRateTable
        
        ''' <summary>
        ''' Mail class kept as text; no enum restricts which values appear.
        ''' </summary>
        Private mailClassField As String
        
        ''' <summary>
        ''' Zone kept as a string, so values such as "01" keep their leading zero.
        ''' </summary>
        Private zoneField As String
        
        ''' <summary>
        ''' String flag as sent by the service; not converted to Boolean.
        ''' </summary>
        Private intraBMCField As String
        
        Private pricingField As String
        
        ''' <summary>
        ''' Backing array for Postage; its order is the element order in the reply.
        ''' </summary>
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
        ''' XmlElement flattens the array: each pair is a &lt;Postage&gt; element directly inside
        ''' the table, without an enclosing list element.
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
    
    ''' <summary>
    ''' Reply carrying one PostageRateTable. Zone appears both here and on the nested PostagePrice
    ''' table. Each is read from its own element, and nothing copies one into the other, so they can
    ''' differ or one can be missing. Status is an Integer and reads 0 when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRateTableResponse
        
        ''' <summary>
        ''' Integer status; the class attaches no meaning to particular values.
        ''' </summary>
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private zoneField As String
        
        ''' <summary>
        ''' Nested table; Nothing when the PostagePrice element is absent, so check before reading
        ''' Postage.
        ''' </summary>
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
    
    ''' <summary>
    ''' Reply to a pickup cancellation. Status is an Integer that defaults to 0 when missing; the
    ''' other members are strings that stay Nothing when their elements are absent. PickupStatus is
    ''' free text, not an enum, so any comparison against it is a string comparison.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupCancelResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Confirmation number of the cancelled pickup, echoed as text.
        ''' </summary>
        Private confirmationNumberField As String
        
        ''' <summary>
        ''' String rather than an enum, so unknown status values deserialize without error.
        ''' </summary>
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
    
    ''' <summary>
    ''' Reply to a pickup scheduling request. Besides the status fields it carries a
    ''' ConfirmationNumber string and a nested PackagePickup describing the scheduled day. The
    ''' nested object stays Nothing when the reply lacks it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Confirmation number as text; the same value is what PackagePickupChangeRequest and
        ''' PackagePickupCancelRequest carry in their ConfirmationNumber members.
        ''' </summary>
        Private confirmationNumberField As String
        
        ''' <summary>
        ''' Nested pickup details; Nothing when absent from the reply.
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
    
    ''' <summary>
    ''' Scheduled pickup details shared by the pickup, availability and change replies. DayOfWeek,
    ''' Date and CarrierRoute are strings, so whatever date format the service uses reaches callers
    ''' unparsed; converting Date to a DateTime is left to the reader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickup
        
        Private dayOfWeekField As String
        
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
        ''' Brackets escape the VB keyword Date. The property name is still Date, so XmlSerializer
        ''' reads and writes a &lt;Date&gt; element.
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
    
    ''' <summary>
    ''' Reply to a pickup availability check. It shares the status, error and echo fields of the
    ''' other pickup replies but has no confirmation number, only the PackagePickup details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupAvailabilityResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Nested availability details; Nothing when the reply carries no PackagePickup element.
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
        
        Public Property PackagePickup() As PackagePickup
            Get
                Return Me.packagePickupField
            End Get
            Set
                Me.packagePickupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a pickup change. Same shape as PackagePickupResponse: status, error text, echoed
    ''' identifiers, a ConfirmationNumber and the updated PackagePickup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupChangeResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Confirmation number returned for the changed pickup, as text.
        ''' </summary>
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
    
    ''' <summary>
    ''' Start and end of the period covered by a transactions listing, both held as attribute
    ''' strings. Neither is parsed, so their format is whatever the service sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionsResponseOptions
        
        Private startDateTimeField As String
        
        Private endDateTimeField As String
        
        ''' <summary>
        ''' Attribute on the options element; stays Nothing, and is not written, when unset.
        ''' </summary>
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
    
    ''' <summary>
    ''' Services recorded for a transaction, as two attribute strings. Values are not mapped to
    ''' Booleans or enums.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ActualService
        
        Private deliveryConfirmationField As String
        
        Private insuredMailField As String
        
        ''' <summary>
        ''' Attribute text copied verbatim; an absent attribute leaves Nothing.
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
    
    ''' <summary>
    ''' Dispute information attached to an Adjustment. DisputeStatus is an enum, while both dates
    ''' are plain strings. When the DisputeStatus element is missing, the field keeps the enum's
    ''' zero value, Approved, so an absent status cannot be told apart from an approved one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DisputeDetails
        
        ''' <summary>
        ''' Deserialization throws if the reply names a status that DisputeStatus does not declare.
        ''' </summary>
        Private disputeStatusField As DisputeStatus
        
        ''' <summary>
        ''' Date text as sent; no parsing or time-zone handling here.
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
    
    ''' <summary>
    ''' Measured package data for an adjustment. Every member, including weight and dimensions, is a
    ''' string. The reply's numbers are not parsed here, so a value such as "12.5" stays text until
    ''' a caller converts it. This differs from Dimensions, which uses Double.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackageInfo
        
        Private actualPackageTypeField As String
        
        ''' <summary>
        ''' Weight as text; the unit is not expressed anywhere in the class.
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
    ''' One postage adjustment in a transaction listing. AdjustmentStatus is an enum that reads
    ''' Processed, its zero value, when absent. The identifying fields and AdjustedAmount are
    ''' strings kept as sent. ActualPackageInfo, Dispute and ActualService are nested objects that
    ''' stay Nothing unless the reply includes them, so code that walks an adjustment must
    ''' null-check each one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Adjustment
        
        ''' <summary>
        ''' Enum read by member name; an unrecognised name aborts deserialization of the whole
        ''' reply.
        ''' </summary>
        Private adjustmentStatusField As AdjustmentStatus
        
        ''' <summary>
        ''' Processing date kept as text.
        ''' </summary>
        Private dateAdjustmentProcessedField As String
        
        Private dateRecordedField As String
        
        Private actualTrackingNumberField As String
        
        Private actualFromZIPCodeField As String
        
        Private actualToCountryField As String
        
        Private actualToZipField As String
        
        Private actualMailClassField As String
        
        ''' <summary>
        ''' Amount kept as a string, not Decimal, so arithmetic on it requires an explicit
        ''' conversion, which can fail on an empty or malformed value.
        ''' </summary>
        Private adjustedAmountField As String
        
        ''' <summary>
        ''' Nothing when the reply has no ActualPackageInfo element.
        ''' </summary>
        Private actualPackageInfoField As PackageInfo
        
        ''' <summary>
        ''' Nothing when no dispute exists in the reply; DisputeDetails itself defaults its status
        ''' to Approved.
        ''' </summary>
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
    ''' Refund information for one transaction. RefundRequestType is a plain enum whose zero value
    ''' is Undefined, which is what an absent element yields. RefundStatus is nullable and marked
    ''' IsNullable, so "no status" has its own representation. Dates and the amount are kept as
    ''' strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionRefundDetails
        
        Private refundRequestedDateTimeField As String
        
        ''' <summary>
        ''' Non-nullable enum; when missing from the reply it reads Undefined, the first RefundType
        ''' member.
        ''' </summary>
        Private refundRequestTypeField As RefundType
        
        Private refundRequestedByField As String
        
        ''' <summary>
        ''' Nullable backing field: Nothing means the reply either omitted the element or sent it
        ''' with xsi:nil.
        ''' </summary>
        Private refundStatusField As System.Nullable(Of TransactionRefundStatus)
        
        Private refundProcessedDateTimeField As String
        
        ''' <summary>
        ''' Refunded amount kept as text, not Decimal.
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
        ''' IsNullable:=true makes an empty value serialize as an element marked xsi:nil="true"
        ''' instead of being left out, and reading such an element yields Nothing.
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
    
    ''' <summary>
    ''' Tracking status for a transaction: the event, its description and a delivery date/time, all
    ''' as strings passed through unparsed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionStatus
        
        Private statusEventField As String
        
        Private statusDescriptionField As String
        
        ''' <summary>
        ''' Date/time text; empty or missing when the reply has none, with no conversion applied.
        ''' </summary>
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
    
    ''' <summary>
    ''' The street lines of a TransactionAddress, as two optional strings nested in their own
    ''' AddressLines element.
    ''' </summary>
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
    
    ''' <summary>
    ''' An address as reported in transaction data. AddressLines is a nested element, so the street
    ''' lines sit one level deeper than City, State and the postal code. Zip4 is a separate string
    ''' from PostalCode; the class never joins the two.
    ''' </summary>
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
        ''' Nested object; Nothing when the reply omits the AddressLines element.
        ''' </summary>
        Private addressLinesField As AddressLines
        
        Private cityField As String
        
        Private stateField As String
        
        Private postalCodeField As String
        
        ''' <summary>
        ''' Kept apart from PostalCode; a full ZIP+4 has to be assembled by the caller.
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

    ''' <summary>
    ''' Reply to a label-number request. PicId is a Long, SDRValue a Decimal and DeliveryTimeDays an
    ''' Integer, so all three read 0 when absent. The remaining identifiers are strings.
    ''' LabelRequestResponse holds SDRValue and DeliveryTimeDays as strings, so moving values
    ''' between the two classes needs conversions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelNumberResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private labelNumberField As String
        
        Private labelNumberTypeField As String
        
        Private labelNumberSourceField As String
        
        ''' <summary>
        ''' String as sent; the class does not interpret RDC.
        ''' </summary>
        Private rDCField As String
        
        Private serverNameField As String
        
        ''' <summary>
        ''' Server time kept as text, not DateTime.
        ''' </summary>
        Private serverDateTimeField As String
        
        Private barcodeNumberField As String
        
        Private bannerField As String
        
        Private mailerIDField As String
        
        ''' <summary>
        ''' Display form of the label number, kept separately from LabelNumber; neither is derived
        ''' from the other here.
        ''' </summary>
        Private displayLabelNumberField As String
        
        ''' <summary>
        ''' Long identifier; 0 when the element is missing.
        ''' </summary>
        Private picIdField As Long
        
        ''' <summary>
        ''' Decimal value; 0 when missing.
        ''' </summary>
        Private sDRValueField As Decimal
        
        ''' <summary>
        ''' Integer day count; 0 when missing, which is indistinguishable from a same-day value.
        ''' </summary>
        Private deliveryTimeDaysField As Integer
        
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
        
        Public Property LabelNumber() As String
            Get
                Return Me.labelNumberField
            End Get
            Set
                Me.labelNumberField = value
            End Set
        End Property
        
        Public Property LabelNumberType() As String
            Get
                Return Me.labelNumberTypeField
            End Get
            Set
                Me.labelNumberTypeField = value
            End Set
        End Property
        
        Public Property LabelNumberSource() As String
            Get
                Return Me.labelNumberSourceField
            End Get
            Set
                Me.labelNumberSourceField = value
            End Set
        End Property
        
        Public Property RDC() As String
            Get
                Return Me.rDCField
            End Get
            Set
                Me.rDCField = value
            End Set
        End Property
        
        Public Property ServerName() As String
            Get
                Return Me.serverNameField
            End Get
            Set
                Me.serverNameField = value
            End Set
        End Property
        
        Public Property ServerDateTime() As String
            Get
                Return Me.serverDateTimeField
            End Get
            Set
                Me.serverDateTimeField = value
            End Set
        End Property
        
        Public Property BarcodeNumber() As String
            Get
                Return Me.barcodeNumberField
            End Get
            Set
                Me.barcodeNumberField = value
            End Set
        End Property
        
        Public Property Banner() As String
            Get
                Return Me.bannerField
            End Get
            Set
                Me.bannerField = value
            End Set
        End Property
        
        Public Property MailerID() As String
            Get
                Return Me.mailerIDField
            End Get
            Set
                Me.mailerIDField = value
            End Set
        End Property
        
        Public Property DisplayLabelNumber() As String
            Get
                Return Me.displayLabelNumberField
            End Get
            Set
                Me.displayLabelNumberField = value
            End Set
        End Property
        
        Public Property PicId() As Long
            Get
                Return Me.picIdField
            End Get
            Set
                Me.picIdField = value
            End Set
        End Property
        
        Public Property SDRValue() As Decimal
            Get
                Return Me.sDRValueField
            End Get
            Set
                Me.sDRValueField = value
            End Set
        End Property
        
        Public Property DeliveryTimeDays() As Integer
            Get
                Return Me.deliveryTimeDaysField
            End Get
            Set
                Me.deliveryTimeDaysField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One extra service with its rate and discount type. Rate is a Decimal, so a missing rate
    ''' reads 0 and cannot be told apart from a free service; the two strings stay Nothing when
    ''' absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ExtraServiceRate
        
        Private extraServiceField As String
        
        Private rateField As Decimal
        
        Private discountTypeField As String
        
        Public Property ExtraService() As String
            Get
                Return Me.extraServiceField
            End Get
            Set
                Me.extraServiceField = value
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
        
        Public Property DiscountType() As String
            Get
                Return Me.discountTypeField
            End Get
            Set
                Me.discountTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply listing extra-service rates. ExtraService is flattened: each ExtraService element
    ''' directly under the reply becomes one ExtraServiceRate, in document order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class GetExtraServiceRateResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Backing array; its length equals the number of ExtraService elements in the reply.
        ''' </summary>
        Private extraServiceField() As ExtraServiceRate
        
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
        
        ''' <summary>
        ''' XmlElement removes the wrapper, so entries appear as repeated &lt;ExtraService&gt;
        ''' children of the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ExtraService")>  _
        Public Property ExtraService() As ExtraServiceRate()
            Get
                Return Me.extraServiceField
            End Get
            Set
                Me.extraServiceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A mail service name with its Decimal rate; the rate reads 0 when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRate
        
        Private mailServiceField As String
        
        Private rateField As Decimal
        
        Public Property MailService() As String
            Get
                Return Me.mailServiceField
            End Get
            Set
                Me.mailServiceField = value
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
    
    ''' <summary>
    ''' A delivery commitment: its name, time and the locations where it applies. Location is
    ''' flattened into repeated Location elements directly under the Commitment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Commitment
        
        Private commitmentNameField As String
        
        ''' <summary>
        ''' Commitment time as text, not a parsed time value.
        ''' </summary>
        Private commitmentTimeField As String
        
        Private locationField() As Location
        
        Public Property CommitmentName() As String
            Get
                Return Me.commitmentNameField
            End Get
            Set
                Me.commitmentNameField = value
            End Set
        End Property
        
        Public Property CommitmentTime() As String
            Get
                Return Me.commitmentTimeField
            End Get
            Set
                Me.commitmentTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each &lt;Location&gt; child becomes one entry; there is no Locations wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Location")>  _
        Public Property Location() As Location()
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One drop-off location for a commitment. CutOff is a string, so any time arithmetic on it
    ''' requires parsing by the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Location
        
        Private cutOffField As String
        
        Private facilityField As String
        
        Private streetField As String
        
        Private cityField As String
        
        Private stateField As String
        
        Private zipField As String
        
        Public Property CutOff() As String
            Get
                Return Me.cutOffField
            End Get
            Set
                Me.cutOffField = value
            End Set
        End Property
        
        Public Property Facility() As String
            Get
                Return Me.facilityField
            End Get
            Set
                Me.facilityField = value
            End Set
        End Property
        
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = value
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
        
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply with a single Decimal rate. Status and DdpRate read 0 when missing, so a caller can
    ''' tell a zero rate from an error only through Status or ErrorMessage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DdpRateResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private ddpRateField As Decimal
        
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
        
        Public Property DdpRate() As Decimal
            Get
                Return Me.ddpRateField
            End Get
            Set
                Me.ddpRateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a label void: status, error text and the echoed requester and request identifiers;
    ''' it carries no label data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class VoidLabelResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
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
    End Class
    
    ''' <summary>
    ''' Version information from the service. Status is the only numeric member; Mode, PostalSystem,
    ''' ServerName and Version are strings returned as sent, and Version is not parsed into a
    ''' System.Version.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class GetVersionResults
        
        Private errorMessageField As String
        
        Private modeField As String
        
        Private postalSystemField As String
        
        Private serverNameField As String
        
        Private statusField As Integer
        
        ''' <summary>
        ''' Version text kept verbatim; comparing two versions as strings orders "10" before "9".
        ''' </summary>
        Private versionField As String
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property Mode() As String
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
            End Set
        End Property
        
        Public Property PostalSystem() As String
            Get
                Return Me.postalSystemField
            End Get
            Set
                Me.postalSystemField = value
            End Set
        End Property
        
        Public Property ServerName() As String
            Get
                Return Me.serverNameField
            End Get
            Set
                Me.serverNameField = value
            End Set
        End Property
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reseller details attached to a label reply. AccountId is a Long and CustomerEndUserId an
    ''' Integer, both 0 when missing; DeviceId is text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ResellerInformation
        
        Private accountIdField As Long
        
        Private deviceIdField As String
        
        Private customerEndUserIdField As Integer
        
        Public Property AccountId() As Long
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        Public Property DeviceId() As String
            Get
                Return Me.deviceIdField
            End Get
            Set
                Me.deviceIdField = value
            End Set
        End Property
        
        Public Property CustomerEndUserId() As Integer
            Get
                Return Me.customerEndUserIdField
            End Get
            Set
                Me.customerEndUserIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One part of a label or form image. PartNumber is an attribute and the content is the
    ''' element's text, so XML such as &lt;Image PartNumber="1"&gt;...&lt;/Image&gt; maps to
    ''' PartNumber = 1 with the text in Value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ImageData
        
        Private partNumberField As Integer
        
        Private valueField As String
        
        ''' <summary>
        ''' Integer attribute; reads 0 if the attribute is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PartNumber() As Integer
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText puts the value directly in the element's content rather than in a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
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
    ''' A named set of image parts. Image is flattened: each &lt;Image&gt; child becomes one
    ''' ImageData, in document order, and Name is an attribute on the set. The class does not sort
    ''' parts by PartNumber.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ImageSet
        
        ''' <summary>
        ''' Backing array; its order is the element order in the reply.
        ''' </summary>
        Private imageField() As ImageData
        
        Private nameField As String
        
        ''' <summary>
        ''' XmlElement("Image") means no wrapper: the parts are direct &lt;Image&gt; children of the
        ''' set element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Image")>  _
        Public Property Image() As ImageData()
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a label request, carrying the label images, identifiers, postage amounts and
    ''' routing data. The label can come as one base64 string (Base64LabelImage) or as ImageSet
    ''' parts (Label, and CustomsForm for the customs paperwork); which ones are filled depends on
    ''' the reply. Numeric members Status, FinalPostage, TransactionID, PostageBalance and
    ''' CostCenter read 0 when absent. All other members are strings or nested objects that stay
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelRequestResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Label image as base64 text; decoding to bytes is left to the caller, for example through
        ''' Convert.FromBase64String.
        ''' </summary>
        Private base64LabelImageField As String
        
        ''' <summary>
        ''' Label as a set of image parts; Nothing when the reply sends only Base64LabelImage.
        ''' </summary>
        Private labelField As ImageSet
        
        ''' <summary>
        ''' Customs form parts; Nothing when the reply has no CustomsForm element.
        ''' </summary>
        Private customsFormField As ImageSet
        
        Private pICField As String
        
        Private customsNumberField As String
        
        Private trackingNumberField As String
        
        ''' <summary>
        ''' Decimal postage amount, kept exact; 0 when missing.
        ''' </summary>
        Private finalPostageField As Decimal
        
        ''' <summary>
        ''' Integer, unlike LabelResponse.TransactionId, which is a Long; an identifier in the reply
        ''' above 2,147,483,647 makes deserialization of this member fail.
        ''' </summary>
        Private transactionIDField As Integer
        
        Private transactionDateTimeField As String
        
        Private postmarkDateField As String
        
        ''' <summary>
        ''' Account balance after the label, as Decimal.
        ''' </summary>
        Private postageBalanceField As Decimal
        
        Private referenceIDField As String
        
        ''' <summary>
        ''' Integer cost center; the textual form arrives separately in CostCenterAlphaNumeric and
        ''' is not reconciled with this value.
        ''' </summary>
        Private costCenterField As Integer
        
        ''' <summary>
        ''' Facility fields as strings; all stay Nothing when the reply has no facility data.
        ''' </summary>
        Private hfpFacilityIDField As String
        
        Private hfpFacilityNameField As String
        
        Private hfpFacilityAddress1Field As String
        
        Private hfpFacilityCityField As String
        
        Private hfpFacilityStateField As String
        
        Private hfpFacilityPostalCodeField As String
        
        Private hfpFacilityZIP4Field As String
        
        ''' <summary>
        ''' Nested price breakdown; Nothing when absent.
        ''' </summary>
        Private postagePriceField As PostagePrice
        
        Private requesterIDField As String
        
        Private referenceID2Field As String
        
        Private referenceID3Field As String
        
        Private referenceID4Field As String
        
        ''' <summary>
        ''' Alphanumeric counterpart of CostCenter, kept independently.
        ''' </summary>
        Private costCenterAlphaNumericField As String
        
        Private indiciumField As String
        
        Private barcodeDisplayField As String
        
        Private barcodeNumberField As String
        
        Private bannerField As String
        
        Private rDCField As String
        
        Private routingNumberField As String
        
        ''' <summary>
        ''' Delivery days as a string here, while LabelNumberResponse uses an Integer for the same
        ''' name.
        ''' </summary>
        Private deliveryTimeDaysField As String
        
        Private dHLInboundSortCodeField As String
        
        Private dHLOutboundSortCodeField As String
        
        Private dHLDestMailTerminalField As String
        
        Private dHLMailTypeField As String
        
        Private dHLITVersionField As String
        
        Private dHLServiceLevelField As String
        
        ''' <summary>
        ''' Array without XmlElement, so it is read from a PriorityMailExpressCommitments wrapper
        ''' whose children are the individual Commitment elements.
        ''' </summary>
        Private priorityMailExpressCommitmentsField() As Commitment
        
        Private sequenceNumberField As String
        
        Private resellerInformationField As ResellerInformation
        
        ''' <summary>
        ''' Estimated date kept as text, not DateTime.
        ''' </summary>
        Private estimatedDeliveryDateField As String
        
        ''' <summary>
        ''' String here, whereas LabelNumberResponse.SDRValue and CustomsInfo1.SDRValue are Decimal.
        ''' </summary>
        Private sDRValueField As String
        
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
        
        Public Property Base64LabelImage() As String
            Get
                Return Me.base64LabelImageField
            End Get
            Set
                Me.base64LabelImageField = value
            End Set
        End Property
        
        Public Property Label() As ImageSet
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
        
        Public Property CustomsForm() As ImageSet
            Get
                Return Me.customsFormField
            End Get
            Set
                Me.customsFormField = value
            End Set
        End Property
        
        Public Property PIC() As String
            Get
                Return Me.pICField
            End Get
            Set
                Me.pICField = value
            End Set
        End Property
        
        Public Property CustomsNumber() As String
            Get
                Return Me.customsNumberField
            End Get
            Set
                Me.customsNumberField = value
            End Set
        End Property
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        Public Property FinalPostage() As Decimal
            Get
                Return Me.finalPostageField
            End Get
            Set
                Me.finalPostageField = value
            End Set
        End Property
        
        Public Property TransactionID() As Integer
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        Public Property TransactionDateTime() As String
            Get
                Return Me.transactionDateTimeField
            End Get
            Set
                Me.transactionDateTimeField = value
            End Set
        End Property
        
        Public Property PostmarkDate() As String
            Get
                Return Me.postmarkDateField
            End Get
            Set
                Me.postmarkDateField = value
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
        
        Public Property ReferenceID() As String
            Get
                Return Me.referenceIDField
            End Get
            Set
                Me.referenceIDField = value
            End Set
        End Property
        
        Public Property CostCenter() As Integer
            Get
                Return Me.costCenterField
            End Get
            Set
                Me.costCenterField = value
            End Set
        End Property
        
        Public Property HfpFacilityID() As String
            Get
                Return Me.hfpFacilityIDField
            End Get
            Set
                Me.hfpFacilityIDField = value
            End Set
        End Property
        
        Public Property HfpFacilityName() As String
            Get
                Return Me.hfpFacilityNameField
            End Get
            Set
                Me.hfpFacilityNameField = value
            End Set
        End Property
        
        Public Property HfpFacilityAddress1() As String
            Get
                Return Me.hfpFacilityAddress1Field
            End Get
            Set
                Me.hfpFacilityAddress1Field = value
            End Set
        End Property
        
        Public Property HfpFacilityCity() As String
            Get
                Return Me.hfpFacilityCityField
            End Get
            Set
                Me.hfpFacilityCityField = value
            End Set
        End Property
        
        Public Property HfpFacilityState() As String
            Get
                Return Me.hfpFacilityStateField
            End Get
            Set
                Me.hfpFacilityStateField = value
            End Set
        End Property
        
        Public Property HfpFacilityPostalCode() As String
            Get
                Return Me.hfpFacilityPostalCodeField
            End Get
            Set
                Me.hfpFacilityPostalCodeField = value
            End Set
        End Property
        
        Public Property HfpFacilityZIP4() As String
            Get
                Return Me.hfpFacilityZIP4Field
            End Get
            Set
                Me.hfpFacilityZIP4Field = value
            End Set
        End Property
        
        Public Property PostagePrice() As PostagePrice
            Get
                Return Me.postagePriceField
            End Get
            Set
                Me.postagePriceField = value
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
        
        Public Property ReferenceID2() As String
            Get
                Return Me.referenceID2Field
            End Get
            Set
                Me.referenceID2Field = value
            End Set
        End Property
        
        Public Property ReferenceID3() As String
            Get
                Return Me.referenceID3Field
            End Get
            Set
                Me.referenceID3Field = value
            End Set
        End Property
        
        Public Property ReferenceID4() As String
            Get
                Return Me.referenceID4Field
            End Get
            Set
                Me.referenceID4Field = value
            End Set
        End Property
        
        Public Property CostCenterAlphaNumeric() As String
            Get
                Return Me.costCenterAlphaNumericField
            End Get
            Set
                Me.costCenterAlphaNumericField = value
            End Set
        End Property
        
        Public Property Indicium() As String
            Get
                Return Me.indiciumField
            End Get
            Set
                Me.indiciumField = value
            End Set
        End Property
        
        Public Property BarcodeDisplay() As String
            Get
                Return Me.barcodeDisplayField
            End Get
            Set
                Me.barcodeDisplayField = value
            End Set
        End Property
        
        Public Property BarcodeNumber() As String
            Get
                Return Me.barcodeNumberField
            End Get
            Set
                Me.barcodeNumberField = value
            End Set
        End Property
        
        Public Property Banner() As String
            Get
                Return Me.bannerField
            End Get
            Set
                Me.bannerField = value
            End Set
        End Property
        
        Public Property RDC() As String
            Get
                Return Me.rDCField
            End Get
            Set
                Me.rDCField = value
            End Set
        End Property
        
        Public Property RoutingNumber() As String
            Get
                Return Me.routingNumberField
            End Get
            Set
                Me.routingNumberField = value
            End Set
        End Property
        
        Public Property DeliveryTimeDays() As String
            Get
                Return Me.deliveryTimeDaysField
            End Get
            Set
                Me.deliveryTimeDaysField = value
            End Set
        End Property
        
        Public Property DHLInboundSortCode() As String
            Get
                Return Me.dHLInboundSortCodeField
            End Get
            Set
                Me.dHLInboundSortCodeField = value
            End Set
        End Property
        
        Public Property DHLOutboundSortCode() As String
            Get
                Return Me.dHLOutboundSortCodeField
            End Get
            Set
                Me.dHLOutboundSortCodeField = value
            End Set
        End Property
        
        Public Property DHLDestMailTerminal() As String
            Get
                Return Me.dHLDestMailTerminalField
            End Get
            Set
                Me.dHLDestMailTerminalField = value
            End Set
        End Property
        
        Public Property DHLMailType() As String
            Get
                Return Me.dHLMailTypeField
            End Get
            Set
                Me.dHLMailTypeField = value
            End Set
        End Property
        
        Public Property DHLITVersion() As String
            Get
                Return Me.dHLITVersionField
            End Get
            Set
                Me.dHLITVersionField = value
            End Set
        End Property
        
        Public Property DHLServiceLevel() As String
            Get
                Return Me.dHLServiceLevelField
            End Get
            Set
                Me.dHLServiceLevelField = value
            End Set
        End Property
        
        Public Property PriorityMailExpressCommitments() As Commitment()
            Get
                Return Me.priorityMailExpressCommitmentsField
            End Get
            Set
                Me.priorityMailExpressCommitmentsField = value
            End Set
        End Property
        
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        Public Property ResellerInformation() As ResellerInformation
            Get
                Return Me.resellerInformationField
            End Get
            Set
                Me.resellerInformationField = value
            End Set
        End Property
        
        Public Property EstimatedDeliveryDate() As String
            Get
                Return Me.estimatedDeliveryDateField
            End Get
            Set
                Me.estimatedDeliveryDateField = value
            End Set
        End Property
        
        Public Property SDRValue() As String
            Get
                Return Me.sDRValueField
            End Get
            Set
                Me.sDRValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One account feature with eligibility and activation flags. IsEligible and IsActive are
    ''' Booleans that read False when their elements are absent. The terms link is text that nothing
    ''' here follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Feature
        
        Private codeField As String
        
        Private nameField As String
        
        Private isEligibleField As Boolean
        
        Private isActiveField As Boolean
        
        Private termsAndConditionsLinkField As String
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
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
        
        Public Property IsEligible() As Boolean
            Get
                Return Me.isEligibleField
            End Get
            Set
                Me.isEligibleField = value
            End Set
        End Property
        
        Public Property IsActive() As Boolean
            Get
                Return Me.isActiveField
            End Get
            Set
                Me.isActiveField = value
            End Set
        End Property
        
        Public Property TermsAndConditionsLink() As String
            Get
                Return Me.termsAndConditionsLinkField
            End Get
            Set
                Me.termsAndConditionsLinkField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Account status text with an optional numeric return code. ReturnCode is nullable and marked
    ''' IsNullable, so an absent or nil code is Nothing rather than 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class AccountStatus
        
        Private statusField As String
        
        ''' <summary>
        ''' Nullable Integer: HasValue is False when the reply sent nothing or sent xsi:nil.
        ''' </summary>
        Private returnCodeField As System.Nullable(Of Integer)
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true writes an element marked xsi:nil="true" when the value is Nothing,
        ''' instead of omitting it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ReturnCode() As System.Nullable(Of Integer)
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Domestic and international contract identifiers as two independent optional strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class AccountContractIDs
        
        Private domesticCIDField As String
        
        Private internationalCIDField As String
        
        Public Property DomesticCID() As String
            Get
                Return Me.domesticCIDField
            End Get
            Set
                Me.domesticCIDField = value
            End Set
        End Property
        
        Public Property InternationalCID() As String
            Get
                Return Me.internationalCIDField
            End Get
            Set
                Me.internationalCIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One enabled consolidator service: its identifier plus branded and generic names, all strings
    ''' taken as sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class InternationalConsolidatorServiceDetailResponse
        
        Private enabledInternationalConsolidatorServiceIDField As String
        
        Private enabledInternationalConsolidatorBrandedServiceNameField As String
        
        Private enabledInternationalConsolidatorGenericServiceNameField As String
        
        Public Property EnabledInternationalConsolidatorServiceID() As String
            Get
                Return Me.enabledInternationalConsolidatorServiceIDField
            End Get
            Set
                Me.enabledInternationalConsolidatorServiceIDField = value
            End Set
        End Property
        
        Public Property EnabledInternationalConsolidatorBrandedServiceName() As String
            Get
                Return Me.enabledInternationalConsolidatorBrandedServiceNameField
            End Get
            Set
                Me.enabledInternationalConsolidatorBrandedServiceNameField = value
            End Set
        End Property
        
        Public Property EnabledInternationalConsolidatorGenericServiceName() As String
            Get
                Return Me.enabledInternationalConsolidatorGenericServiceNameField
            End Get
            Set
                Me.enabledInternationalConsolidatorGenericServiceNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Consolidator settings: a Boolean switch and the list of enabled services. The list uses
    ''' XmlArrayItem, so it is read from an EnabledInternationalConsolidatorServices wrapper holding
    ''' EnabledInternationalConsolidatorService items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ConsolidatorServiceDetailResponse
        
        ''' <summary>
        ''' Reads False when the element is missing.
        ''' </summary>
        Private internationalConsolidatorField As Boolean
        
        Private enabledInternationalConsolidatorServicesField() As InternationalConsolidatorServiceDetailResponse
        
        Public Property InternationalConsolidator() As Boolean
            Get
                Return Me.internationalConsolidatorField
            End Get
            Set
                Me.internationalConsolidatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Renames the inner items. The outer element keeps the property name, so two enabled
        ''' services look like
        ''' &lt;EnabledInternationalConsolidatorServices&gt;&lt;EnabledInternationalConsolidatorService&gt;…&lt;/EnabledInternationalConsolidatorService&gt;…&lt;/EnabledInternationalConsolidatorServices&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("EnabledInternationalConsolidatorService")>  _
        Public Property EnabledInternationalConsolidatorServices() As InternationalConsolidatorServiceDetailResponse()
            Get
                Return Me.enabledInternationalConsolidatorServicesField
            End Get
            Set
                Me.enabledInternationalConsolidatorServicesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A discount level expressed only as a Discount attribute. Being an enum with no Specified
    ''' flag, it is written on every serialization; unset, it holds ComBase, MailDiscount's zero
    ''' value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DiscountRates
        
        Private discountField As MailDiscount
        
        ''' <summary>
        ''' Attribute value is the enum member name; an unknown name in a reply makes
        ''' deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Discount() As MailDiscount
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Discount settings for one mail class: the MailDiscount level plus five Boolean options, all
    ''' as attributes. Every attribute is written on output, and a missing attribute reads as
    ''' ComBase or False respectively.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Discounts
        
        Private discountField As MailDiscount
        
        ''' <summary>
        ''' Boolean attribute written as true or false; absent on input means False.
        ''' </summary>
        Private cubicPricingField As Boolean
        
        Private flatRatePaddedEnvelopeField As Boolean
        
        Private halfPoundRateField As Boolean
        
        Private regionalRateBoxField As Boolean
        
        Private openAndDistributeField As Boolean
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Discount() As MailDiscount
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property CubicPricing() As Boolean
            Get
                Return Me.cubicPricingField
            End Get
            Set
                Me.cubicPricingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property FlatRatePaddedEnvelope() As Boolean
            Get
                Return Me.flatRatePaddedEnvelopeField
            End Get
            Set
                Me.flatRatePaddedEnvelopeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property HalfPoundRate() As Boolean
            Get
                Return Me.halfPoundRateField
            End Get
            Set
                Me.halfPoundRateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property RegionalRateBox() As Boolean
            Get
                Return Me.regionalRateBoxField
            End Get
            Set
                Me.regionalRateBoxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OpenAndDistribute() As Boolean
            Get
                Return Me.openAndDistributeField
            End Get
            Set
                Me.openAndDistributeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Per-mail-class discount information. Three members use the richer Discounts type and three
    ''' use DiscountRates, which carries only the discount level. Each is a nested element that
    ''' stays Nothing when the reply omits it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class AccountDiscounts
        
        Private priorityMailField As Discounts
        
        Private pMExpressField As Discounts
        
        Private fCPSField As Discounts
        
        ''' <summary>
        ''' DiscountRates, not Discounts: only the discount level is available for this class.
        ''' </summary>
        Private pMIField As DiscountRates
        
        Private eMIField As DiscountRates
        
        Private fCPISField As DiscountRates
        
        Public Property PriorityMail() As Discounts
            Get
                Return Me.priorityMailField
            End Get
            Set
                Me.priorityMailField = value
            End Set
        End Property
        
        Public Property PMExpress() As Discounts
            Get
                Return Me.pMExpressField
            End Get
            Set
                Me.pMExpressField = value
            End Set
        End Property
        
        Public Property FCPS() As Discounts
            Get
                Return Me.fCPSField
            End Get
            Set
                Me.fCPSField = value
            End Set
        End Property
        
        Public Property PMI() As DiscountRates
            Get
                Return Me.pMIField
            End Get
            Set
                Me.pMIField = value
            End Set
        End Property
        
        Public Property EMI() As DiscountRates
            Get
                Return Me.eMIField
            End Get
            Set
                Me.eMIField = value
            End Set
        End Property
        
        Public Property FCPIS() As DiscountRates
            Get
                Return Me.fCPISField
            End Get
            Set
                Me.fCPISField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Name, street, city, state, ZIP and phone as optional strings. It inherits DataValidator and
    ''' is listed in that class's XmlInclude set. ZipCode and ZipCodeAddOn are separate elements;
    ''' the class does not join them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Address
        Inherits DataValidator
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private address1Field As String
        
        Private cityField As String
        
        Private stateField As String
        
        Private zipCodeField As String
        
        ''' <summary>
        ''' Four-digit add-on kept apart from ZipCode; it is written only when set.
        ''' </summary>
        Private zipCodeAddOnField As String
        
        Private phoneNumberField As String
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property Address1() As String
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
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
        
        Public Property ZipCode() As String
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property
        
        Public Property ZipCodeAddOn() As String
            Get
                Return Me.zipCodeAddOnField
            End Get
            Set
                Me.zipCodeAddOnField = value
            End Set
        End Property
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply with the challenge question for an account. The question is text; Status reads 0 when
    ''' absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ChallengeQuestionResponse
        
        Private questionField As String
        
        Private errorMessageField As String
        
        Private statusField As Integer
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Public Property Question() As String
            Get
                Return Me.questionField
            End Get
            Set
                Me.questionField = value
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
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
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
    End Class
    
    ''' <summary>
    ''' Reply to a suspended-account reset. Token is only a string member; the class does not link
    ''' it to the TokenRequested flag of the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ResetSuspendedAccountRequestResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Token text as returned; the class stores no timestamp with it (compare
        ''' CertifiedIntermediary.TokenTimeStamp).
        ''' </summary>
        Private tokenField As String
        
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
        
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Parameters for a SCAN form request. The From fields are child elements; ImageResolution,
    ''' ImageFormat, SubmissionID, CostCenter, FormType, ReferenceID and SearchZip are attributes on
    ''' the parameters element. Every member is a string, so each is omitted while Nothing and
    ''' written verbatim otherwise.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class GetSCANParameters
        
        Private fromNameField As String
        
        Private fromCompanyField As String
        
        Private fromAddressField As String
        
        Private fromCityField As String
        
        Private fromStateField As String
        
        Private fromZipField As String
        
        ''' <summary>
        ''' Resolution as text, not a number; it is written unchanged as an attribute value.
        ''' </summary>
        Private imageResolutionField As String
        
        Private imageFormatField As String
        
        Private submissionIDField As String
        
        Private costCenterField As String
        
        Private formTypeField As String
        
        Private referenceIDField As String
        
        Private searchZipField As String
        
        Public Property FromName() As String
            Get
                Return Me.fromNameField
            End Get
            Set
                Me.fromNameField = value
            End Set
        End Property
        
        Public Property FromCompany() As String
            Get
                Return Me.fromCompanyField
            End Get
            Set
                Me.fromCompanyField = value
            End Set
        End Property
        
        Public Property FromAddress() As String
            Get
                Return Me.fromAddressField
            End Get
            Set
                Me.fromAddressField = value
            End Set
        End Property
        
        Public Property FromCity() As String
            Get
                Return Me.fromCityField
            End Get
            Set
                Me.fromCityField = value
            End Set
        End Property
        
        Public Property FromState() As String
            Get
                Return Me.fromStateField
            End Get
            Set
                Me.fromStateField = value
            End Set
        End Property
        
        Public Property FromZip() As String
            Get
                Return Me.fromZipField
            End Get
            Set
                Me.fromZipField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute: appears as ImageResolution="..." on the parameters element, not as a child.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ImageResolution() As String
            Get
                Return Me.imageResolutionField
            End Get
            Set
                Me.imageResolutionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ImageFormat() As String
            Get
                Return Me.imageFormatField
            End Get
            Set
                Me.imageFormatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SubmissionID() As String
            Get
                Return Me.submissionIDField
            End Get
            Set
                Me.submissionIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property CostCenter() As String
            Get
                Return Me.costCenterField
            End Get
            Set
                Me.costCenterField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property FormType() As String
            Get
                Return Me.formTypeField
            End Get
            Set
                Me.formTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReferenceID() As String
            Get
                Return Me.referenceIDField
            End Get
            Set
                Me.referenceIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SearchZip() As String
            Get
                Return Me.searchZipField
            End Get
            Set
                Me.searchZipField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Filters for a transactions listing, all sent as attributes. The strings are omitted while
    ''' Nothing, but TransactionType and RefundStatus are non-nullable enums and are written on
    ''' every serialization. Both default to ALL, their zero value, so an untouched instance sends
    ''' TransactionType="ALL" and RefundStatus="ALL".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionListingsRequestOptions
        
        Private costCenterField As String
        
        Private startDateTimeField As String
        
        Private endDateTimeField As String
        
        Private shipFromZipField As String
        
        Private shipToZipField As String
        
        Private referenceIDField As String
        
        ''' <summary>
        ''' Enum attribute with no Specified flag, so it cannot be left out of the request.
        ''' </summary>
        Private transactionTypeField As GetTransactionsType
        
        Private startingTransactionIDField As String
        
        ''' <summary>
        ''' Non-nullable here, unlike TransactionRefundDetails.RefundStatus, which is nullable.
        ''' </summary>
        Private refundStatusField As TransactionRefundStatus
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property CostCenter() As String
            Get
                Return Me.costCenterField
            End Get
            Set
                Me.costCenterField = value
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ShipFromZip() As String
            Get
                Return Me.shipFromZipField
            End Get
            Set
                Me.shipFromZipField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ShipToZip() As String
            Get
                Return Me.shipToZipField
            End Get
            Set
                Me.shipToZipField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReferenceID() As String
            Get
                Return Me.referenceIDField
            End Get
            Set
                Me.referenceIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as the member name, for example TransactionType="PRINTS".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property TransactionType() As GetTransactionsType
            Get
                Return Me.transactionTypeField
            End Get
            Set
                Me.transactionTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property StartingTransactionID() As String
            Get
                Return Me.startingTransactionIDField
            End Get
            Set
                Me.startingTransactionIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a member name such as RefundStatus="REFUNDED"; unset it sends ALL.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property RefundStatus() As TransactionRefundStatus
            Get
                Return Me.refundStatusField
            End Get
            Set
                Me.refundStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Filters for a package status request, as attributes. PackageStatus is a non-nullable enum,
    ''' so it is written on every serialization and defaults to CURRENT, the first GetPackageStatus
    ''' member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackageStatusRequestOptions
        
        Private costCenterField As String
        
        Private referenceIDField As String
        
        ''' <summary>
        ''' No Specified flag: the filter cannot be omitted, only set.
        ''' </summary>
        Private packageStatusField As GetPackageStatus
        
        Private startingTransactionIDField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property CostCenter() As String
            Get
                Return Me.costCenterField
            End Get
            Set
                Me.costCenterField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReferenceID() As String
            Get
                Return Me.referenceIDField
            End Get
            Set
                Me.referenceIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PackageStatus() As GetPackageStatus
            Get
                Return Me.packageStatusField
            End Get
            Set
                Me.packageStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property StartingTransactionID() As String
            Get
                Return Me.startingTransactionIDField
            End Get
            Set
                Me.startingTransactionIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Image options for a manifest request, as two string attributes that are omitted while
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DHLeCManifestRequestParameters
        
        Private imageResolutionField As String
        
        Private imageFormatField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ImageResolution() As String
            Get
                Return Me.imageResolutionField
            End Get
            Set
                Me.imageResolutionField = value
            End Set
        End Property
        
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
    
    ''' <summary>
    ''' Reasons for closing an account, as five Boolean attributes. Each is written on every
    ''' serialization, so setting only Other to True produces Other="true" alongside four attributes
    ''' set to false. The class does not require at least one reason to be True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class CloseAccountReasons
        
        Private changeInBusinessField As Boolean
        
        Private serviceIsExpensiveField As Boolean
        
        Private switchingToAnotherProviderField As Boolean
        
        Private productIsComplicatedField As Boolean
        
        ''' <summary>
        ''' Boolean attribute; unset it sends false.
        ''' </summary>
        Private otherField As Boolean
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ChangeInBusiness() As Boolean
            Get
                Return Me.changeInBusinessField
            End Get
            Set
                Me.changeInBusinessField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ServiceIsExpensive() As Boolean
            Get
                Return Me.serviceIsExpensiveField
            End Get
            Set
                Me.serviceIsExpensiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SwitchingToAnotherProvider() As Boolean
            Get
                Return Me.switchingToAnotherProviderField
            End Get
            Set
                Me.switchingToAnotherProviderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ProductIsComplicated() As Boolean
            Get
                Return Me.productIsComplicatedField
            End Get
            Set
                Me.productIsComplicatedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Other() As Boolean
            Get
                Return Me.otherField
            End Get
            Set
                Me.otherField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Checking-account payment details. The account and routing numbers are strings kept as
    ''' entered; PaymentType is an enum attribute written on every serialization and defaults to
    ''' Postage, its zero value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class UpdateACHInformation
        
        Private checkingAccountNumberField As String
        
        Private checkingAccountRoutingNumberField As String
        
        ''' <summary>
        ''' Unset PaymentType sends Postage, PaymentTypes' first member.
        ''' </summary>
        Private paymentTypeField As PaymentTypes
        
        Public Property CheckingAccountNumber() As String
            Get
                Return Me.checkingAccountNumberField
            End Get
            Set
                Me.checkingAccountNumberField = value
            End Set
        End Property
        
        Public Property CheckingAccountRoutingNumber() As String
            Get
                Return Me.checkingAccountRoutingNumberField
            End Get
            Set
                Me.checkingAccountRoutingNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PaymentType() As PaymentTypes
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Credit-card payment details. Card number, CVV, address lines, city, state, ZIP, country and
    ''' expiry year are strings. Card type, expiry month and payment type are non-nullable enums, so
    ''' they are written even when unset: Visa, January and Postage respectively, each being the
    ''' first member of its enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class UpdateCreditCardInformation
        
        Private creditCardNumberField As String
        
        ''' <summary>
        ''' CVV held as a plain string and written as element text.
        ''' </summary>
        Private creditCardCVVField As String
        
        Private creditCardAddressField As String
        
        Private creditCardAddress2Field As String
        
        Private creditCardAddress3Field As String
        
        Private creditCardCityField As String
        
        Private creditCardStateField As String
        
        Private creditCardZipCodeField As String
        
        Private creditCardCountryCodeField As String
        
        Private creditCardTypeField As CreditCardType
        
        ''' <summary>
        ''' CreditCardMonth enum, written by member name (for example March), not as a month number.
        ''' </summary>
        Private creditCardExpMonthField As CreditCardMonth
        
        ''' <summary>
        ''' Expiry year as text here, but CreditCard.CreditCardYear is an Integer.
        ''' </summary>
        Private creditCardExpYearField As String
        
        Private paymentTypeField As PaymentTypes
        
        Public Property CreditCardNumber() As String
            Get
                Return Me.creditCardNumberField
            End Get
            Set
                Me.creditCardNumberField = value
            End Set
        End Property
        
        Public Property CreditCardCVV() As String
            Get
                Return Me.creditCardCVVField
            End Get
            Set
                Me.creditCardCVVField = value
            End Set
        End Property
        
        Public Property CreditCardAddress() As String
            Get
                Return Me.creditCardAddressField
            End Get
            Set
                Me.creditCardAddressField = value
            End Set
        End Property
        
        Public Property CreditCardAddress2() As String
            Get
                Return Me.creditCardAddress2Field
            End Get
            Set
                Me.creditCardAddress2Field = value
            End Set
        End Property
        
        Public Property CreditCardAddress3() As String
            Get
                Return Me.creditCardAddress3Field
            End Get
            Set
                Me.creditCardAddress3Field = value
            End Set
        End Property
        
        Public Property CreditCardCity() As String
            Get
                Return Me.creditCardCityField
            End Get
            Set
                Me.creditCardCityField = value
            End Set
        End Property
        
        Public Property CreditCardState() As String
            Get
                Return Me.creditCardStateField
            End Get
            Set
                Me.creditCardStateField = value
            End Set
        End Property
        
        Public Property CreditCardZipCode() As String
            Get
                Return Me.creditCardZipCodeField
            End Get
            Set
                Me.creditCardZipCodeField = value
            End Set
        End Property
        
        Public Property CreditCardCountryCode() As String
            Get
                Return Me.creditCardCountryCodeField
            End Get
            Set
                Me.creditCardCountryCodeField = value
            End Set
        End Property
        
        Public Property CreditCardType() As CreditCardType
            Get
                Return Me.creditCardTypeField
            End Get
            Set
                Me.creditCardTypeField = value
            End Set
        End Property
        
        Public Property CreditCardExpMonth() As CreditCardMonth
            Get
                Return Me.creditCardExpMonthField
            End Get
            Set
                Me.creditCardExpMonthField = value
            End Set
        End Property
        
        Public Property CreditCardExpYear() As String
            Get
                Return Me.creditCardExpYearField
            End Get
            Set
                Me.creditCardExpYearField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PaymentType is the only attribute of this class; the card fields are child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PaymentType() As PaymentTypes
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty base for CustomsInfo1 and CustomsItem1. Its XML type name is DataValidator but in the
    ''' second namespace, so it does not clash with the other DataValidator class. The XmlInclude
    ''' list names only these two subtypes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="DataValidator", [Namespace]:="LabelNumberService.Core"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomsInfo1)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomsItem1))>  _
    Public Class DataValidator1
        
        ''' <summary>
        ''' Public parameterless constructor, which XmlSerializer needs to create instances when
        ''' reading; MyBase.New just runs Object's constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' A customs line item in the second namespace, with the XML type name CustomsItem. Quantity,
    ''' Weight and Value are value types, so they are written as 0 when unset; the strings are
    ''' omitted while Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="CustomsItem", [Namespace]:="LabelNumberService.Core")>  _
    Public Class CustomsItem1
        Inherits DataValidator1
        
        Private descriptionField As String
        
        Private quantityField As Integer
        
        ''' <summary>
        ''' Decimal weight, unlike the Double weights of PostageWeightRatePair and Dimensions.
        ''' </summary>
        Private weightField As Decimal
        
        ''' <summary>
        ''' Declared value as Decimal, so amounts keep exact cents.
        ''' </summary>
        Private valueField As Decimal
        
        Private hSTariffNumberField As String
        
        Private countryOfOriginField As String
        
        ''' <summary>
        ''' Explicit parameterless constructor; it calls DataValidator1's constructor and adds
        ''' nothing else.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property Weight() As Decimal
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        Public Property HSTariffNumber() As String
            Get
                Return Me.hSTariffNumberField
            End Get
            Set
                Me.hSTariffNumberField = value
            End Set
        End Property
        
        Public Property CountryOfOrigin() As String
            Get
                Return Me.countryOfOriginField
            End Get
            Set
                Me.countryOfOriginField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Customs declaration in the second namespace, with the XML type name CustomsInfo. Most
    ''' members are strings omitted while Nothing; SDRValue is a Decimal written as 0 when unset.
    ''' CustomsItems has no XmlElement attribute, so the items are nested inside a CustomsItems
    ''' wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="CustomsInfo", [Namespace]:="LabelNumberService.Core")>  _
    Public Class CustomsInfo1
        Inherits DataValidator1
        
        Private contentsTypeField As String
        
        Private contentsExplanationField As String
        
        Private restrictionTypeField As String
        
        ''' <summary>
        ''' The field and property spell Commments with three m's. XmlSerializer uses the property
        ''' name as the element name, so renaming the property changes the element sent or expected.
        ''' </summary>
        Private restrictionCommmentsField As String
        
        Private sendersCustomsReferenceField As String
        
        Private importersCustomsReferenceField As String
        
        Private licenseNumberField As String
        
        Private certificateNumberField As String
        
        Private invoiceNumberField As String
        
        Private nonDeliveryOptionField As String
        
        Private redirectAddressField As String
        
        Private insuredNumberField As String
        
        ''' <summary>
        ''' Decimal, so a declaration without a value still sends 0.
        ''' </summary>
        Private sDRValueField As Decimal
        
        Private itnEeiNumberField As String
        
        ''' <summary>
        ''' Array of CustomsItem1; its order is kept in the wrapper element.
        ''' </summary>
        Private customsItemsField() As CustomsItem1
        
        ''' <summary>
        ''' Parameterless constructor for XmlSerializer; it only chains to DataValidator1.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property ContentsType() As String
            Get
                Return Me.contentsTypeField
            End Get
            Set
                Me.contentsTypeField = value
            End Set
        End Property
        
        Public Property ContentsExplanation() As String
            Get
                Return Me.contentsExplanationField
            End Get
            Set
                Me.contentsExplanationField = value
            End Set
        End Property
        
        Public Property RestrictionType() As String
            Get
                Return Me.restrictionTypeField
            End Get
            Set
                Me.restrictionTypeField = value
            End Set
        End Property
        
        Public Property RestrictionCommments() As String
            Get
                Return Me.restrictionCommmentsField
            End Get
            Set
                Me.restrictionCommmentsField = value
            End Set
        End Property
        
        Public Property SendersCustomsReference() As String
            Get
                Return Me.sendersCustomsReferenceField
            End Get
            Set
                Me.sendersCustomsReferenceField = value
            End Set
        End Property
        
        Public Property ImportersCustomsReference() As String
            Get
                Return Me.importersCustomsReferenceField
            End Get
            Set
                Me.importersCustomsReferenceField = value
            End Set
        End Property
        
        Public Property LicenseNumber() As String
            Get
                Return Me.licenseNumberField
            End Get
            Set
                Me.licenseNumberField = value
            End Set
        End Property
        
        Public Property CertificateNumber() As String
            Get
                Return Me.certificateNumberField
            End Get
            Set
                Me.certificateNumberField = value
            End Set
        End Property
        
        Public Property InvoiceNumber() As String
            Get
                Return Me.invoiceNumberField
            End Get
            Set
                Me.invoiceNumberField = value
            End Set
        End Property
        
        Public Property NonDeliveryOption() As String
            Get
                Return Me.nonDeliveryOptionField
            End Get
            Set
                Me.nonDeliveryOptionField = value
            End Set
        End Property
        
        Public Property RedirectAddress() As String
            Get
                Return Me.redirectAddressField
            End Get
            Set
                Me.redirectAddressField = value
            End Set
        End Property
        
        Public Property InsuredNumber() As String
            Get
                Return Me.insuredNumberField
            End Get
            Set
                Me.insuredNumberField = value
            End Set
        End Property
        
        Public Property SDRValue() As Decimal
            Get
                Return Me.sDRValueField
            End Get
            Set
                Me.sDRValueField = value
            End Set
        End Property
        
        Public Property ItnEeiNumber() As String
            Get
                Return Me.itnEeiNumberField
            End Get
            Set
                Me.itnEeiNumberField = value
            End Set
        End Property
        
        Public Property CustomsItems() As CustomsItem1()
            Get
                Return Me.customsItemsField
            End Get
            Set
                Me.customsItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Hazardous-material description and phone, two optional strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class HazMat
        
        Private hazMatDescriptionField As String
        
        Private hazMatPhoneField As String
        
        Public Property HazMatDescription() As String
            Get
                Return Me.hazMatDescriptionField
            End Get
            Set
                Me.hazMatDescriptionField = value
            End Set
        End Property
        
        Public Property HazMatPhone() As String
            Get
                Return Me.hazMatPhoneField
            End Get
            Set
                Me.hazMatPhoneField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Eleven optional string elements, each named exactly as its property. None has a default and
    ''' none is parsed; each is omitted while Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Cod3816
        
        Private aS3816Field As String
        
        Private uSPSCAField As String
        
        Private pMExpressReturnField As String
        
        Private optionalEndorsementField As String
        
        Private returnNameField As String
        
        Private returnCompanyField As String
        
        Private returnAddress1Field As String
        
        Private returnAddress2Field As String
        
        Private returnCityField As String
        
        Private returnStateField As String
        
        Private returnPostalCodeField As String
        
        Public Property AS3816() As String
            Get
                Return Me.aS3816Field
            End Get
            Set
                Me.aS3816Field = value
            End Set
        End Property
        
        Public Property USPSCA() As String
            Get
                Return Me.uSPSCAField
            End Get
            Set
                Me.uSPSCAField = value
            End Set
        End Property
        
        Public Property PMExpressReturn() As String
            Get
                Return Me.pMExpressReturnField
            End Get
            Set
                Me.pMExpressReturnField = value
            End Set
        End Property
        
        Public Property OptionalEndorsement() As String
            Get
                Return Me.optionalEndorsementField
            End Get
            Set
                Me.optionalEndorsementField = value
            End Set
        End Property
        
        Public Property ReturnName() As String
            Get
                Return Me.returnNameField
            End Get
            Set
                Me.returnNameField = value
            End Set
        End Property
        
        Public Property ReturnCompany() As String
            Get
                Return Me.returnCompanyField
            End Get
            Set
                Me.returnCompanyField = value
            End Set
        End Property
        
        Public Property ReturnAddress1() As String
            Get
                Return Me.returnAddress1Field
            End Get
            Set
                Me.returnAddress1Field = value
            End Set
        End Property
        
        Public Property ReturnAddress2() As String
            Get
                Return Me.returnAddress2Field
            End Get
            Set
                Me.returnAddress2Field = value
            End Set
        End Property
        
        Public Property ReturnCity() As String
            Get
                Return Me.returnCityField
            End Get
            Set
                Me.returnCityField = value
            End Set
        End Property
        
        Public Property ReturnState() As String
            Get
                Return Me.returnStateField
            End Get
            Set
                Me.returnStateField = value
            End Set
        End Property
        
        Public Property ReturnPostalCode() As String
            Get
                Return Me.returnPostalCodeField
            End Get
            Set
                Me.returnPostalCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two optional strings. The class and property names start with a lowercase letter, and the
    ''' XML names follow that casing exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class eVSOptions
        
        Private permitNumberField As String
        
        Private eVSMailerIdField As String
        
        Public Property PermitNumber() As String
            Get
                Return Me.permitNumberField
            End Get
            Set
                Me.permitNumberField = value
            End Set
        End Property
        
        Public Property eVSMailerId() As String
            Get
                Return Me.eVSMailerIdField
            End Get
            Set
                Me.eVSMailerIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single PostagePrice attribute, held as a string; omitted while Nothing. Despite the shared
    ''' name, it is unrelated to the PostagePrice object in LabelRequestResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ResponseOptions
        
        Private postagePriceField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PostagePrice() As String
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
    Partial Public Class SpecialServices
        
        ''' <summary>
        ''' Every special-service flag here is a String attribute, not a Boolean. Each is omitted
        ''' while Nothing and written verbatim otherwise; the class accepts any text, so correctness
        ''' of the values is left to the caller.
        ''' </summary>
        Private deliveryConfirmationField As String
        
        Private mailClassOnlyField As String
        
        Private certifiedMailField As String
        
        ''' <summary>
        ''' COD backing field; the property name COD becomes the attribute name exactly as cased.
        ''' </summary>
        Private cODField As String
        
        Private electronicReturnReceiptField As String
        
        Private insuredMailField As String
        
        Private registeredMailField As String
        
        Private restrictedDeliveryField As String
        
        Private returnReceiptField As String
        
        Private signatureConfirmationField As String
        
        Private signatureServiceField As String
        
        Private holdForPickupField As String
        
        Private merchandiseReturnServiceField As String
        
        Private openAndDistributeField As String
        
        Private adultSignatureField As String
        
        Private adultSignatureRestrictedDeliveryField As String
        
        ''' <summary>
        ''' Backs AMDelivery; the attribute name is AMDelivery with that capitalisation.
        ''' </summary>
        Private aMDeliveryField As String
        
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
        Public Property MailClassOnly() As String
            Get
                Return Me.mailClassOnlyField
            End Get
            Set
                Me.mailClassOnlyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property CertifiedMail() As String
            Get
                Return Me.certifiedMailField
            End Get
            Set
                Me.certifiedMailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property COD() As String
            Get
                Return Me.cODField
            End Get
            Set
                Me.cODField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ElectronicReturnReceipt() As String
            Get
                Return Me.electronicReturnReceiptField
            End Get
            Set
                Me.electronicReturnReceiptField = value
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property RegisteredMail() As String
            Get
                Return Me.registeredMailField
            End Get
            Set
                Me.registeredMailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property RestrictedDelivery() As String
            Get
                Return Me.restrictedDeliveryField
            End Get
            Set
                Me.restrictedDeliveryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnReceipt() As String
            Get
                Return Me.returnReceiptField
            End Get
            Set
                Me.returnReceiptField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SignatureConfirmation() As String
            Get
                Return Me.signatureConfirmationField
            End Get
            Set
                Me.signatureConfirmationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SignatureService() As String
            Get
                Return Me.signatureServiceField
            End Get
            Set
                Me.signatureServiceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property HoldForPickup() As String
            Get
                Return Me.holdForPickupField
            End Get
            Set
                Me.holdForPickupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property MerchandiseReturnService() As String
            Get
                Return Me.merchandiseReturnServiceField
            End Get
            Set
                Me.merchandiseReturnServiceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OpenAndDistribute() As String
            Get
                Return Me.openAndDistributeField
            End Get
            Set
                Me.openAndDistributeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property AdultSignature() As String
            Get
                Return Me.adultSignatureField
            End Get
            Set
                Me.adultSignatureField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property AdultSignatureRestrictedDelivery() As String
            Get
                Return Me.adultSignatureRestrictedDeliveryField
            End Get
            Set
                Me.adultSignatureRestrictedDeliveryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property AMDelivery() As String
            Get
                Return Me.aMDeliveryField
            End Get
            Set
                Me.aMDeliveryField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class Dimensions
        
        ''' <summary>
        ''' Package dimensions as Doubles. Being value types, Length, Width and Height are written
        ''' even when unset, so an untouched instance sends three zeros rather than leaving the
        ''' element empty.
        ''' </summary>
        Private lengthField As Double
        
        Private widthField As Double
        
        ''' <summary>
        ''' Double height; 0 when unset.
        ''' </summary>
        Private heightField As Double
        
        Public Property Length() As Double
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        Public Property Width() As Double
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        Public Property Height() As Double
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class CertifiedIntermediary
        
        ''' <summary>
        ''' Account credential block nested in RefundRequest, SCANRequest, the pickup requests,
        ''' GetTransactionsListingRequest and the requests near the end of the file. All four
        ''' members are optional strings. Whichever of PassPhrase or Token is left Nothing is not
        ''' written, and the class sets no rule on which one to fill.
        ''' </summary>
        Private accountIDField As String
        
        ''' <summary>
        ''' Pass phrase as plain element text.
        ''' </summary>
        Private passPhraseField As String
        
        ''' <summary>
        ''' Token string. Its relation to TokenTimeStamp is not enforced here; both are stored as
        ''' given.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class RefundRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Refund request for one or more labels. Labels can be listed by PIC number, by
        ''' transaction ID (Long) or by piece number (Integer); each list is a wrapper element named
        ''' after the property containing repeated item elements. The class does not require any
        ''' list to be filled, and nothing ties entries of different lists together by position.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Nested credentials; omitted when Nothing.
        ''' </summary>
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' Backing array for PicNumbers.
        ''' </summary>
        Private picNumbersField() As String
        
        ''' <summary>
        ''' Long identifiers, while SCANRequest keeps its TransactionIds as strings.
        ''' </summary>
        Private transactionIdsField() As Long
        
        Private pieceNumbersField() As Integer
        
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
        
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items are named PicNumber inside a PicNumbers wrapper; for example, two numbers become
        ''' &lt;PicNumbers&gt;&lt;PicNumber&gt;…&lt;/PicNumber&gt;&lt;PicNumber&gt;…&lt;/PicNumber&gt;&lt;/PicNumbers&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("PicNumber")>  _
        Public Property PicNumbers() As String()
            Get
                Return Me.picNumbersField
            End Get
            Set
                Me.picNumbersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=false means no xsi:nil items are written; for a Long array each item is a
        ''' number anyway.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionId", IsNullable:=false)>  _
        Public Property TransactionIds() As Long()
            Get
                Return Me.transactionIdsField
            End Get
            Set
                Me.transactionIdsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer piece numbers as PieceNumber items inside a PieceNumbers wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("PieceNumber", IsNullable:=false)>  _
        Public Property PieceNumbers() As Integer()
            Get
                Return Me.pieceNumbersField
            End Get
            Set
                Me.pieceNumbersField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class SCANRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' SCAN form request. It nests credentials and GetSCANParameters, lists labels by PIC,
        ''' transaction or piece (all as strings), and carries two optional value-type members,
        ''' ManifestType and NumberOfContainerLabels. Those two use XmlSerializer's Specified
        ''' pattern: each is written only when its matching Specified property is True, and on
        ''' reading the serializer sets Specified to True when the element is present.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' Nested parameters; the element is named GetSCANRequestParameters after the property, not
        ''' after its type.
        ''' </summary>
        Private getSCANRequestParametersField As GetSCANParameters
        
        Private picNumbersField() As String
        
        ''' <summary>
        ''' Transaction identifiers as strings here, unlike RefundRequest, which uses Long.
        ''' </summary>
        Private transactionIdsField() As String
        
        Private pieceNumbersField() As String
        
        ''' <summary>
        ''' Defaults to All, but it is sent only when ManifestTypeSpecified is True.
        ''' </summary>
        Private manifestTypeField As ManifestType
        
        ''' <summary>
        ''' False by default, so ManifestType is left out of the request unless a caller sets this
        ''' flag.
        ''' </summary>
        Private manifestTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to 0 and is ignored on output unless NumberOfContainerLabelsSpecified is True.
        ''' </summary>
        Private numberOfContainerLabelsField As Integer
        
        ''' <summary>
        ''' Example: NumberOfContainerLabels = 3 with this flag False writes nothing; setting it
        ''' True writes &lt;NumberOfContainerLabels&gt;3&lt;/NumberOfContainerLabels&gt;.
        ''' </summary>
        Private numberOfContainerLabelsFieldSpecified As Boolean
        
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
        
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        Public Property GetSCANRequestParameters() As GetSCANParameters
            Get
                Return Me.getSCANRequestParametersField
            End Get
            Set
                Me.getSCANRequestParametersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items named PicNumber inside a PicNumbers wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("PicNumber")>  _
        Public Property PicNumbers() As String()
            Get
                Return Me.picNumbersField
            End Get
            Set
                Me.picNumbersField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionId")>  _
        Public Property TransactionIds() As String()
            Get
                Return Me.transactionIdsField
            End Get
            Set
                Me.transactionIdsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("PieceNumber")>  _
        Public Property PieceNumbers() As String()
            Get
                Return Me.pieceNumbersField
            End Get
            Set
                Me.pieceNumbersField = value
            End Set
        End Property
        
        Public Property ManifestType() As ManifestType
            Get
                Return Me.manifestTypeField
            End Get
            Set
                Me.manifestTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with ManifestType
        ''' purely by the name suffix Specified, so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ManifestTypeSpecified() As Boolean
            Get
                Return Me.manifestTypeFieldSpecified
            End Get
            Set
                Me.manifestTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this value alone is not enough; NumberOfContainerLabelsSpecified must also be
        ''' True for it to be sent.
        ''' </summary>
        Public Property NumberOfContainerLabels() As Integer
            Get
                Return Me.numberOfContainerLabelsField
            End Get
            Set
                Me.numberOfContainerLabelsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored as XML; it only controls whether NumberOfContainerLabels is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberOfContainerLabelsSpecified() As Boolean
            Get
                Return Me.numberOfContainerLabelsFieldSpecified
            End Get
            Set
                Me.numberOfContainerLabelsFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class PackagePickupCancelRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Pickup cancellation request: credentials, an address choice and the ConfirmationNumber
        ''' of the pickup. UseAddressOnFile is a string, not a Boolean, and PhysicalPickupAddress is
        ''' a nested element omitted while Nothing. Test is an attribute on the request element.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' String flag sent verbatim; the class does not decide between it and
        ''' PhysicalPickupAddress.
        ''' </summary>
        Private useAddressOnFileField As String
        
        Private physicalPickupAddressField As PhysicalPickupAddress
        
        ''' <summary>
        ''' Identifies the pickup to cancel, as returned in a pickup reply's ConfirmationNumber.
        ''' </summary>
        Private confirmationNumberField As String
        
        Private testField As String
        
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
        
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        Public Property UseAddressOnFile() As String
            Get
                Return Me.useAddressOnFileField
            End Get
            Set
                Me.useAddressOnFileField = value
            End Set
        End Property
        
        Public Property PhysicalPickupAddress() As PhysicalPickupAddress
            Get
                Return Me.physicalPickupAddressField
            End Get
            Set
                Me.physicalPickupAddressField = value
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
        
        ''' <summary>
        ''' Attribute string; omitted while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Test() As String
            Get
                Return Me.testField
            End Get
            Set
                Me.testField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class PhysicalPickupAddress
        Inherits DataValidator
        
        ''' <summary>
        ''' Pickup or account address with name, company, suite, street, city, state, Zip5, Zip4,
        ''' phone and extension, all optional strings. UserSignUpRequest reuses this type for both
        ''' its physical and mailing addresses. It inherits DataValidator and appears in that
        ''' class's XmlInclude list.
        ''' </summary>
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private companyNameField As String
        
        Private suiteOrAptField As String
        
        Private addressField As String
        
        Private cityField As String
        
        Private stateField As String
        
        ''' <summary>
        ''' Five-digit ZIP kept apart from Zip4; nothing joins them.
        ''' </summary>
        Private zip5Field As String
        
        Private zip4Field As String
        
        Private phoneField As String
        
        ''' <summary>
        ''' Phone extension separate from Phone.
        ''' </summary>
        Private extensionField As String
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        Public Property SuiteOrApt() As String
            Get
                Return Me.suiteOrAptField
            End Get
            Set
                Me.suiteOrAptField = value
            End Set
        End Property
        
        Public Property Address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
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
        
        Public Property Zip5() As String
            Get
                Return Me.zip5Field
            End Get
            Set
                Me.zip5Field = value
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
        
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        Public Property Extension() As String
            Get
                Return Me.extensionField
            End Get
            Set
                Me.extensionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class PackagePickupAvailabilityRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Availability check for a pickup: credentials plus either the address on file or an
        ''' explicit PhysicalPickupAddress. It carries no package counts; those belong to
        ''' PackagePickupRequest.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        Private useAddressOnFileField As String
        
        Private physicalPickupAddressField As PhysicalPickupAddress
        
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
        
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        Public Property UseAddressOnFile() As String
            Get
                Return Me.useAddressOnFileField
            End Get
            Set
                Me.useAddressOnFileField = value
            End Set
        End Property
        
        Public Property PhysicalPickupAddress() As PhysicalPickupAddress
            Get
                Return Me.physicalPickupAddressField
            End Get
            Set
                Me.physicalPickupAddressField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagePickupChangeRequest))>  _
    Partial Public Class PackagePickupRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Pickup scheduling request, also the base of PackagePickupChangeRequest (named in its own
        ''' XmlInclude). The package counts are Integers and EstimatedWeightLb is a Double. All of
        ''' them are written even when unset, so an untouched request sends zeros for every count
        ''' and weight. The strings are omitted while Nothing, and Test is an attribute.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        Private useAddressOnFileField As String
        
        Private physicalPickupAddressField As PhysicalPickupAddress
        
        ''' <summary>
        ''' Integer count; unset means 0 is sent, not an omitted element.
        ''' </summary>
        Private expressMailCountField As Integer
        
        Private priorityMailCountField As Integer
        
        Private firstClassPackageCountField As Integer
        
        Private returnsCountField As Integer
        
        Private internationalCountField As Integer
        
        Private otherPackagesCountField As Integer
        
        ''' <summary>
        ''' Weight in pounds as a Double; 0 when unset.
        ''' </summary>
        Private estimatedWeightLbField As Double
        
        Private packageLocationField As String
        
        ''' <summary>
        ''' Free text sent as given.
        ''' </summary>
        Private specialInstructionsField As String
        
        ''' <summary>
        ''' Cost center as a string here, unlike LabelRequestResponse.CostCenter, which is an
        ''' Integer.
        ''' </summary>
        Private costCenterField As String
        
        Private testField As String
        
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
        
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        Public Property UseAddressOnFile() As String
            Get
                Return Me.useAddressOnFileField
            End Get
            Set
                Me.useAddressOnFileField = value
            End Set
        End Property
        
        Public Property PhysicalPickupAddress() As PhysicalPickupAddress
            Get
                Return Me.physicalPickupAddressField
            End Get
            Set
                Me.physicalPickupAddressField = value
            End Set
        End Property
        
        Public Property ExpressMailCount() As Integer
            Get
                Return Me.expressMailCountField
            End Get
            Set
                Me.expressMailCountField = value
            End Set
        End Property
        
        Public Property PriorityMailCount() As Integer
            Get
                Return Me.priorityMailCountField
            End Get
            Set
                Me.priorityMailCountField = value
            End Set
        End Property
        
        Public Property FirstClassPackageCount() As Integer
            Get
                Return Me.firstClassPackageCountField
            End Get
            Set
                Me.firstClassPackageCountField = value
            End Set
        End Property
        
        Public Property ReturnsCount() As Integer
            Get
                Return Me.returnsCountField
            End Get
            Set
                Me.returnsCountField = value
            End Set
        End Property
        
        Public Property InternationalCount() As Integer
            Get
                Return Me.internationalCountField
            End Get
            Set
                Me.internationalCountField = value
            End Set
        End Property
        
        Public Property OtherPackagesCount() As Integer
            Get
                Return Me.otherPackagesCountField
            End Get
            Set
                Me.otherPackagesCountField = value
            End Set
        End Property
        
        Public Property EstimatedWeightLb() As Double
            Get
                Return Me.estimatedWeightLbField
            End Get
            Set
                Me.estimatedWeightLbField = value
            End Set
        End Property
        
        Public Property PackageLocation() As String
            Get
                Return Me.packageLocationField
            End Get
            Set
                Me.packageLocationField = value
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
        
        Public Property CostCenter() As String
            Get
                Return Me.costCenterField
            End Get
            Set
                Me.costCenterField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the request element; omitted while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Test() As String
            Get
                Return Me.testField
            End Get
            Set
                Me.testField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class PackagePickupChangeRequest
        Inherits PackagePickupRequest
        
        ''' <summary>
        ''' Adds the confirmation number of the pickup being changed. XmlSerializer writes
        ''' base-class members first, so this element follows the inherited counts and strings.
        ''' </summary>
        Private confirmationNumberField As String
        
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class GetTransactionsListingRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Transactions listing request. Filters come from RequestOptions, plus optional lists of
        ''' PIC numbers, piece IDs, transaction IDs and cost centers, each a wrapper element with
        ''' renamed items. The three Include flags are strings, not Booleans, so each is sent
        ''' verbatim or left out while Nothing.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' Nested filter options; because its enum attributes are always written, including it
        ''' sends TransactionType and RefundStatus even when untouched.
        ''' </summary>
        Private requestOptionsField As TransactionListingsRequestOptions
        
        Private picNumbersField() As String
        
        Private pieceIDsField() As String
        
        Private transactionIDsField() As String
        
        Private costCentersField() As String
        
        Private includeTrackingField As String
        
        Private includeFromAddressField As String
        
        Private includeAdjustmentDetailsField As String
        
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
        
        Public Property CertifiedIntermediary() As CertifiedIntermediary
            Get
                Return Me.certifiedIntermediaryField
            End Get
            Set
                Me.certifiedIntermediaryField = value
            End Set
        End Property
        
        Public Property RequestOptions() As TransactionListingsRequestOptions
            Get
                Return Me.requestOptionsField
            End Get
            Set
                Me.requestOptionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items named PIC inside a PicNumbers wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("PIC")>  _
        Public Property PicNumbers() As String()
            Get
                Return Me.picNumbersField
            End Get
            Set
                Me.picNumbersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items named PieceID inside a PieceIDs wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("PieceID")>  _
        Public Property PieceIDs() As String()
            Get
                Return Me.pieceIDsField
            End Get
            Set
                Me.pieceIDsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items named TransactionID inside a TransactionIDs wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionID")>  _
        Public Property TransactionIDs() As String()
            Get
                Return Me.transactionIDsField
            End Get
            Set
                Me.transactionIDsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items named CostCenterID; the wrapper keeps the property name CostCenters.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("CostCenterID")>  _
        Public Property CostCenters() As String()
            Get
                Return Me.costCentersField
            End Get
            Set
                Me.costCentersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' String flag, not Boolean; any text set here is sent unchanged.
        ''' </summary>
        Public Property IncludeTracking() As String
            Get
                Return Me.includeTrackingField
            End Get
            Set
                Me.includeTrackingField = value
            End Set
        End Property
        
        Public Property IncludeFromAddress() As String
            Get
                Return Me.includeFromAddressField
            End Get
            Set
                Me.includeFromAddressField = value
            End Set
        End Property
        
        Public Property IncludeAdjustmentDetails() As String
            Get
                Return Me.includeAdjustmentDetailsField
            End Get
            Set
                Me.includeAdjustmentDetailsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class CheckingAccount
        Inherits DataValidator
        
        ''' <summary>
        ''' Bank account and routing numbers for sign-up, as strings, so leading zeros in the
        ''' routing number are kept.
        ''' </summary>
        Private accountNumberField As String
        
        Private routingNumberField As String
        
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        Public Property RoutingNumber() As String
            Get
                Return Me.routingNumberField
            End Get
            Set
                Me.routingNumberField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class CreditCard
        Inherits DataValidator
        
        ''' <summary>
        ''' Card details for sign-up. CreditCardType and CreditCardMonth are enums and
        ''' CreditCardYear an Integer, so all three are written even when unset: Visa, January and
        ''' 0. The other fields are optional strings.
        ''' </summary>
        Private creditCardNumberField As String
        
        Private creditCardTypeField As CreditCardType
        
        Private creditCardMonthField As CreditCardMonth
        
        ''' <summary>
        ''' Integer year, so a year given as "2030" must be converted before it is assigned;
        ''' UpdateCreditCardInformation keeps the year as a string instead.
        ''' </summary>
        Private creditCardYearField As Integer
        
        Private creditCardAddressField As String
        
        Private creditCardCityField As String
        
        Private creditCardStateField As String
        
        Private creditCardZip5Field As String
        
        ''' <summary>
        ''' CVV as plain element text.
        ''' </summary>
        Private creditCardCVVField As String
        
        Private creditCardCountryCodeField As String
        
        Public Property CreditCardNumber() As String
            Get
                Return Me.creditCardNumberField
            End Get
            Set
                Me.creditCardNumberField = value
            End Set
        End Property
        
        Public Property CreditCardType() As CreditCardType
            Get
                Return Me.creditCardTypeField
            End Get
            Set
                Me.creditCardTypeField = value
            End Set
        End Property
        
        Public Property CreditCardMonth() As CreditCardMonth
            Get
                Return Me.creditCardMonthField
            End Get
            Set
                Me.creditCardMonthField = value
            End Set
        End Property
        
        Public Property CreditCardYear() As Integer
            Get
                Return Me.creditCardYearField
            End Get
            Set
                Me.creditCardYearField = value
            End Set
        End Property
        
        Public Property CreditCardAddress() As String
            Get
                Return Me.creditCardAddressField
            End Get
            Set
                Me.creditCardAddressField = value
            End Set
        End Property
        
        Public Property CreditCardCity() As String
            Get
                Return Me.creditCardCityField
            End Get
            Set
                Me.creditCardCityField = value
            End Set
        End Property
        
        Public Property CreditCardState() As String
            Get
                Return Me.creditCardStateField
            End Get
            Set
                Me.creditCardStateField = value
            End Set
        End Property
        
        Public Property CreditCardZip5() As String
            Get
                Return Me.creditCardZip5Field
            End Get
            Set
                Me.creditCardZip5Field = value
            End Set
        End Property
        
        Public Property CreditCardCVV() As String
            Get
                Return Me.creditCardCVVField
            End Get
            Set
                Me.creditCardCVVField = value
            End Set
        End Property
        
        Public Property CreditCardCountryCode() As String
            Get
                Return Me.creditCardCountryCodeField
            End Get
            Set
                Me.creditCardCountryCodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class AccountCredentials
        Inherits DataValidator
        
        ''' <summary>
        ''' Login credentials and security question for a new account, four optional strings written
        ''' as element text.
        ''' </summary>
        Private webPasswordField As String
        
        Private temporaryPassPhraseField As String
        
        Private securityQuestionField As String
        
        Private securityAnswerField As String
        
        Public Property WebPassword() As String
            Get
                Return Me.webPasswordField
            End Get
            Set
                Me.webPasswordField = value
            End Set
        End Property
        
        Public Property TemporaryPassPhrase() As String
            Get
                Return Me.temporaryPassPhraseField
            End Get
            Set
                Me.temporaryPassPhraseField = value
            End Set
        End Property
        
        Public Property SecurityQuestion() As String
            Get
                Return Me.securityQuestionField
            End Get
            Set
                Me.securityQuestionField = value
            End Set
        End Property
        
        Public Property SecurityAnswer() As String
            Get
                Return Me.securityAnswerField
            End Get
            Set
                Me.securityAnswerField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class UserSignUpRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Account sign-up request. It combines personal and contact strings, a Contracts list,
        ''' nested credentials, payment (CreditCard or CheckingAccount) and two
        ''' PhysicalPickupAddress objects. PaymentDetailsDeferred, DedicatedResellerAccount and
        ''' ICertify are Booleans written even when unset, so each sends false unless set.
        ''' TokenRequested is the only attribute.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private middleNameField As String
        
        Private titleField As String
        
        Private emailAddressField As String
        
        Private phoneNumberField As String
        
        Private phoneNumberExtField As String
        
        Private faxNumberField As String
        
        Private billingTypeField As String
        
        ''' <summary>
        ''' Partner identifier as text.
        ''' </summary>
        Private partnerIDField As String
        
        ''' <summary>
        ''' IP address kept as a string; no format check is made here.
        ''' </summary>
        Private originatingIpAddressField As String
        
        ''' <summary>
        ''' Contract identifiers written as ContractId items inside a Contracts wrapper.
        ''' </summary>
        Private contractsField() As String
        
        Private accountCredentialsField As AccountCredentials
        
        ''' <summary>
        ''' Nested card details; omitted while Nothing. Both this and CheckingAccount can be set at
        ''' once, because the class does not choose between them.
        ''' </summary>
        Private creditCardField As CreditCard
        
        Private checkingAccountField As CheckingAccount
        
        ''' <summary>
        ''' Reuses PhysicalPickupAddress, so the element content matches the pickup address layout.
        ''' </summary>
        Private physicalAddressField As PhysicalPickupAddress
        
        Private mailingAddressField As PhysicalPickupAddress
        
        ''' <summary>
        ''' Boolean; false is sent unless set.
        ''' </summary>
        Private paymentDetailsDeferredField As Boolean
        
        Private uSPSRepField As String
        
        Private dedicatedResellerAccountField As Boolean
        
        ''' <summary>
        ''' Boolean; false is sent unless set.
        ''' </summary>
        Private iCertifyField As Boolean
        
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
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        Public Property PhoneNumberExt() As String
            Get
                Return Me.phoneNumberExtField
            End Get
            Set
                Me.phoneNumberExtField = value
            End Set
        End Property
        
        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set
                Me.faxNumberField = value
            End Set
        End Property
        
        Public Property BillingType() As String
            Get
                Return Me.billingTypeField
            End Get
            Set
                Me.billingTypeField = value
            End Set
        End Property
        
        Public Property PartnerID() As String
            Get
                Return Me.partnerIDField
            End Get
            Set
                Me.partnerIDField = value
            End Set
        End Property
        
        Public Property OriginatingIpAddress() As String
            Get
                Return Me.originatingIpAddressField
            End Get
            Set
                Me.originatingIpAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Renames each item to ContractId; the wrapper element stays Contracts.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ContractId")>  _
        Public Property Contracts() As String()
            Get
                Return Me.contractsField
            End Get
            Set
                Me.contractsField = value
            End Set
        End Property
        
        Public Property AccountCredentials() As AccountCredentials
            Get
                Return Me.accountCredentialsField
            End Get
            Set
                Me.accountCredentialsField = value
            End Set
        End Property
        
        Public Property CreditCard() As CreditCard
            Get
                Return Me.creditCardField
            End Get
            Set
                Me.creditCardField = value
            End Set
        End Property
        
        Public Property CheckingAccount() As CheckingAccount
            Get
                Return Me.checkingAccountField
            End Get
            Set
                Me.checkingAccountField = value
            End Set
        End Property
        
        Public Property PhysicalAddress() As PhysicalPickupAddress
            Get
                Return Me.physicalAddressField
            End Get
            Set
                Me.physicalAddressField = value
            End Set
        End Property
        
        Public Property MailingAddress() As PhysicalPickupAddress
            Get
                Return Me.mailingAddressField
            End Get
            Set
                Me.mailingAddressField = value
            End Set
        End Property
        
        Public Property PaymentDetailsDeferred() As Boolean
            Get
                Return Me.paymentDetailsDeferredField
            End Get
            Set
                Me.paymentDetailsDeferredField = value
            End Set
        End Property
        
        Public Property USPSRep() As String
            Get
                Return Me.uSPSRepField
            End Get
            Set
                Me.uSPSRepField = value
            End Set
        End Property
        
        Public Property DedicatedResellerAccount() As Boolean
            Get
                Return Me.dedicatedResellerAccountField
            End Get
            Set
                Me.dedicatedResellerAccountField = value
            End Set
        End Property
        
        Public Property ICertify() As Boolean
            Get
                Return Me.iCertifyField
            End Get
            Set
                Me.iCertifyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the sign-up element, written as true or false on every serialization.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class RetailAccountsRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Request for retail account data. Unlike most requests in the file, it carries AccountID
        ''' and PassPhrase directly instead of a nested CertifiedIntermediary. The start and end
        ''' values are strings sent unparsed.
        ''' </summary>
        Private accountIDField As String
        
        Private passPhraseField As String
        
        ''' <summary>
        ''' Date/time text sent verbatim; the class applies no format.
        ''' </summary>
        Private startDateTimeField As String
        
        Private endDateTimeField As String
        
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
        
        Public Property StartDateTime() As String
            Get
                Return Me.startDateTimeField
            End Get
            Set
                Me.startDateTimeField = value
            End Set
        End Property
        
        Public Property EndDateTime() As String
            Get
                Return Me.endDateTimeField
            End Get
            Set
                Me.endDateTimeField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResetSuspendedAccountXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw results of one finished call; the Result property reads only index 0, as a
        ''' ResetSuspendedAccountRequestResponse. This type is delivered through
        ''' ResetSuspendedAccountXMLCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. The error, cancellation flag and user
        ''' state go to AsyncCompletedEventArgs, and the array is stored as given, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ResetSuspendedAccountRequestResponse
            Get
                ' Throws before any cast: a TargetInvocationException wrapping Error when the call
                ' failed, or InvalidOperationException when it was cancelled.
                Me.RaiseExceptionIfNecessary
                ' CType to the reply class; a first element of another type makes the cast throw
                ' InvalidCastException.
                Return CType(Me.results(0),ResetSuspendedAccountRequestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetChallengeQuestionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the challenge-question call; Result casts element 0 to
        ''' ChallengeQuestionResponse after rethrowing any error. Passed to
        ''' GetChallengeQuestionCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChallengeQuestionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChallengeQuestionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetChallengeQuestionXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same shape as GetChallengeQuestionCompletedEventArgs, for the XML variant of the call;
        ''' consumed by GetChallengeQuestionXMLCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChallengeQuestionResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChallengeQuestionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAccountStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the account-status call. Element 0 is read as AccountStatusResponse, whose
        ''' CertifiedIntermediary member holds the balances. Delivered through
        ''' GetAccountStatusCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AccountStatusResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AccountStatusResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAccountStatusXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the account-status completion; its Result also yields an
        ''' AccountStatusResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AccountStatusResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AccountStatusResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPostageLabelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the label call. Result gives a LabelRequestResponse with the label images, or
        ''' rethrows the call's error first. Delivered through GetPostageLabelCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LabelRequestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LabelRequestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPostageLabelXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the label completion; handled by GetPostageLabelXMLCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LabelRequestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LabelRequestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the version call; Result casts element 0 to GetVersionResults.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetVersionResults
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetVersionResults)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetVersionXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the version completion, consumed by GetVersionXMLCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetVersionResults
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetVersionResults)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VoideVSLabelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of a label void; Result yields the VoidLabelResponse with status and echoed
        ''' identifiers.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VoidLabelResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VoidLabelResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VoideVSLabelXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the void completion; it also returns VoidLabelResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VoidLabelResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VoidLabelResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BuyPostageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion of the postage purchase call. Its result type is RecreditRequestResponse, the
        ''' reply paired with RecreditRequest. Delivered via BuyPostageCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RecreditRequestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RecreditRequestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BuyPostageXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the purchase completion, also yielding RecreditRequestResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RecreditRequestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RecreditRequestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculateDdpRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the DDP rate call; Result yields a DdpRateResponse whose rate is 0 when
        ''' absent.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DdpRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DdpRateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculateDdpRateXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the DDP rate completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DdpRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DdpRateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculatePostageRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the single-rate call, cast to PostageRateResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PostageRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PostageRateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculatePostageRateXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the single-rate completion; handled by
        ''' CalculatePostageRateXMLCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PostageRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PostageRateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetExtraServiceRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the extra-service rates call; Result yields GetExtraServiceRateResponse with
        ''' its flattened ExtraService array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetExtraServiceRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetExtraServiceRateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetExtraServiceRatesXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the extra-service rates completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetExtraServiceRateResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetExtraServiceRateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPicNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the PIC number call, cast to LabelNumberResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LabelNumberResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LabelNumberResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPicNumberXmlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant; note the lowercase "Xml" in the class name, matched by
        ''' GetPicNumberXmlCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LabelNumberResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LabelNumberResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAccountFeatureOptInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the feature opt-in call; Result casts element 0 to
        ''' SetAccountFeatureOptInResult.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetAccountFeatureOptInResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SetAccountFeatureOptInResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SetAccountFeatureOptInXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the feature opt-in completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetAccountFeatureOptInResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SetAccountFeatureOptInResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePaymentInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the payment update call; Result yields an UpdatePaymentInfoResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdatePaymentInfoResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdatePaymentInfoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdatePaymentInformationXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the payment update completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdatePaymentInfoResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdatePaymentInfoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangePassPhraseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the pass-phrase change call; Result casts element 0 to
        ''' ChangePassPhraseRequestResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChangePassPhraseRequestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChangePassPhraseRequestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangePassPhraseXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the pass-phrase change completion, handled by
        ''' ChangePassPhraseXMLCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChangePassPhraseRequestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChangePassPhraseRequestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculatePostageRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the multi-rate call; Result yields PostageRatesResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PostageRatesResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PostageRatesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CalculatePostageRatesXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the multi-rate completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PostageRatesResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PostageRatesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CloseAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the close-account call. The reply type is SetPendingCloseAccountResponse, not
        ''' a CloseAccount-named class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetPendingCloseAccountResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SetPendingCloseAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CloseAccountXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the close-account completion, with the same
        ''' SetPendingCloseAccountResponse result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetPendingCloseAccountResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SetPendingCloseAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateDhlgmManifestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the manifest creation call, cast to DhlgmManifestResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DhlgmManifestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DhlgmManifestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateDhlgmManifestXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the manifest creation completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DhlgmManifestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DhlgmManifestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HandleDHLeCManifestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the manifest handling call, cast to DHLeCManifestResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DHLeCManifestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DHLeCManifestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HandleDHLeCManifestXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the manifest handling completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DHLeCManifestResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DHLeCManifestResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StatusRequestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the status call; Result yields PackageStatusResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PackageStatusResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PackageStatusResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StatusRequestXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the status completion, consumed by StatusRequestXMLCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PackageStatusResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PackageStatusResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRetailAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the retail accounts call, cast to RetailAccountsResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RetailAccountsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetailAccountsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRetailAccountsXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the retail accounts completion.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RetailAccountsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetailAccountsResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUserSignUpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the sign-up call; Result yields UserSignUpResponse after rethrowing any error
        ''' or cancellation.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UserSignUpResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UserSignUpResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUserSignUpXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' XML variant of the sign-up completion, consumed by
        ''' GetUserSignUpXMLCompletedEventHandler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UserSignUpResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UserSignUpResponse)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Account kinds. XmlSerializer writes the member name, and a field of this type that is never
    ''' set holds the first member (value 0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum AccountTypes
        
        USPS
        
        Retail
    End Enum
    
    ''' <summary>
    ''' Adjustment states; a missing AdjustmentStatus element reads as Processed, the zero value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum AdjustmentStatus
        
        Processed
        
        Refunded
        
        Pending
    End Enum
    
    ''' <summary>
    ''' Handler for the purchase completion. The sender arrives typed as Object, so a handler must
    ''' cast it to reach the caller's members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub BuyPostageCompletedEventHandler(ByVal sender As Object, ByVal e As BuyPostageCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML purchase completion; e.Result yields RecreditRequestResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub BuyPostageXMLCompletedEventHandler(ByVal sender As Object, ByVal e As BuyPostageXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the DDP rate completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculateDdpRateCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateDdpRateCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML DDP rate completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculateDdpRateXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateDdpRateXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the single-rate completion; e.Result yields PostageRateResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculatePostageRateCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRateCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML single-rate completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculatePostageRateXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRateXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the multi-rate completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculatePostageRatesCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRatesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML multi-rate completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculatePostageRatesXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRatesXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the pass-phrase change completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ChangePassPhraseCompletedEventHandler(ByVal sender As Object, ByVal e As ChangePassPhraseCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML pass-phrase change completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ChangePassPhraseXMLCompletedEventHandler(ByVal sender As Object, ByVal e As ChangePassPhraseXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the close-account completion; e.Result yields SetPendingCloseAccountResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CloseAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CloseAccountCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML close-account completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CloseAccountXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CloseAccountXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the manifest creation completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CreateDhlgmManifestCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDhlgmManifestCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML manifest creation completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CreateDhlgmManifestXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDhlgmManifestXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Card expiry months, written by name (January, not 1). Underlying values run from 0 for
    ''' January to 11 for December, so a numeric month m maps to CType(m - 1, CreditCardMonth); for
    ''' example, 3 maps to March.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum CreditCardMonth
        
        January
        
        February
        
        March
        
        April
        
        May
        
        June
        
        July
        
        August
        
        September
        
        October
        
        November
        
        December
    End Enum
    
    ''' <summary>
    ''' Card brands written by name; an unset field holds Visa, the first member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum CreditCardType
        
        Visa
        
        Mastercard
        
        AmericanExpress
        
        CarteBlanche
        
        Discover
        
        DinersClub
    End Enum
    
    ''' <summary>
    ''' Dispute states; an absent status reads as Approved because it is the zero value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum DisputeStatus
        
        Approved
        
        Pending
        
        Rejected
    End Enum
    
    ''' <summary>
    ''' Handler for the account-status completion; reading e.Result rethrows a failed call's error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAccountStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountStatusCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML account-status completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAccountStatusXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountStatusXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the challenge-question completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetChallengeQuestionCompletedEventHandler(ByVal sender As Object, ByVal e As GetChallengeQuestionCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML challenge-question completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetChallengeQuestionXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetChallengeQuestionXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the extra-service rates completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetExtraServiceRatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtraServiceRatesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML extra-service rates completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetExtraServiceRatesXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtraServiceRatesXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the pickup availability completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupAvailabilityCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML pickup availability completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupAvailabilityXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupAvailabilityXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the pickup cancellation completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupCancelCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupCancelCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML pickup cancellation completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupCancelXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupCancelXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the pickup change completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupChangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupChangeCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML pickup change completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupChangeXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupChangeXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the pickup scheduling completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML pickup scheduling completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Status filter values for PackageStatusRequestOptions; the default is CURRENT, the first
    ''' member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum GetPackageStatus
        
        CURRENT
        
        COMPLETE
    End Enum
    
    ''' <summary>
    ''' Handler for the PIC number completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPicNumberCompletedEventHandler(ByVal sender As Object, ByVal e As GetPicNumberCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML PIC number completion; the name uses "Xml", not "XML".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPicNumberXmlCompletedEventHandler(ByVal sender As Object, ByVal e As GetPicNumberXmlCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the label completion; e.Result is a LabelRequestResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPostageLabelCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageLabelCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML label completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPostageLabelXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageLabelXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the rate-table completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPostageRateTableCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageRateTableCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML rate-table completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPostageRateTableXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageRateTableXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the refund completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetRefundCompletedEventHandler(ByVal sender As Object, ByVal e As GetRefundCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML refund completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetRefundXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetRefundXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the retail accounts completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetRetailAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRetailAccountsCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML retail accounts completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetRetailAccountsXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetRetailAccountsXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the SCAN completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSCANCompletedEventHandler(ByVal sender As Object, ByVal e As GetSCANCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML SCAN completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSCANXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetSCANXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the transactions listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetTransactionsListingCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionsListingCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML transactions listing completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetTransactionsListingXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionsListingXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Transaction type filter; ALL is the zero value and is what an untouched
    ''' TransactionListingsRequestOptions sends.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum GetTransactionsType
        
        ALL
        
        PRINTS
        
        PURCHASES
        
        ADJUSTMENTS
    End Enum
    
    ''' <summary>
    ''' Handler for the sign-up completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetUserSignUpCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSignUpCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML sign-up completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetUserSignUpXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSignUpXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the version completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML version completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetVersionXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the manifest handling completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub HandleDHLeCManifestCompletedEventHandler(ByVal sender As Object, ByVal e As HandleDHLeCManifestCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML manifest handling completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub HandleDHLeCManifestXMLCompletedEventHandler(ByVal sender As Object, ByVal e As HandleDHLeCManifestXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Discount levels used by Discounts and DiscountRates; unset means ComBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum MailDiscount
        
        ComBase
        
        CPP
        
        Custom
    End Enum
    
    ''' <summary>
    ''' Manifest choices for SCANRequest and EndOfDayManifest. All is the zero value, which
    ''' SCANRequest sends only when ManifestTypeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum ManifestType
        
        All
        
        GlobalPost
        
        None
        
        USPS
    End Enum
    
    ''' <summary>
    ''' Payment targets for the update classes; an unset PaymentType sends Postage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum PaymentTypes
        
        Postage
        
        ServiceFees
        
        Both
    End Enum
    
    ''' <summary>
    ''' Refund outcomes with only two members; a reply naming any other outcome makes
    ''' deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum RefundStatus
        
        Approved
        
        DeniedInvalid
    End Enum
    
    ''' <summary>
    ''' Refund kinds; Undefined is the zero value and is what a missing RefundRequestType reads as.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum RefundType
        
        Undefined
        
        Physical
        
        Electronic
        
        Both
        
        SmartSaver
    End Enum
    
    ''' <summary>
    ''' Request kinds; an unset field holds Create, the first member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum RequestType
        
        Create
        
        Resubmit
        
        Reprint
    End Enum
    
    ''' <summary>
    ''' Handler for the non-XML reset completion, whose args class is declared at the end of the
    ''' file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ResetSuspendedAccountCompletedEventHandler(ByVal sender As Object, ByVal e As ResetSuspendedAccountCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML reset completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ResetSuspendedAccountXMLCompletedEventHandler(ByVal sender As Object, ByVal e As ResetSuspendedAccountXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Version choices whose XML form is a digit. XmlEnum maps Item0 to "0" and Item1 to "1",
    ''' because a VB member name cannot start with a digit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum RespVersion
        
        ''' <summary>
        ''' Written and read as "0"; the member name Item0 never appears in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("0")>  _
        Item0
        
        ''' <summary>
        ''' Written and read as "1".
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("1")>  _
        Item1
    End Enum
    
    ''' <summary>
    ''' Handler for the feature opt-in completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SetAccountFeatureOptInCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountFeatureOptInCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML feature opt-in completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SetAccountFeatureOptInXMLCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountFeatureOptInXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the status completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub StatusRequestCompletedEventHandler(ByVal sender As Object, ByVal e As StatusRequestCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for the XML status completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub StatusRequestXMLCompletedEventHandler(ByVal sender As Object, ByVal e As StatusRequestXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Refund-status filter and result values; ALL is the zero value, so an untouched
    ''' TransactionListingsRequestOptions sends RefundStatus="ALL".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum TransactionRefundStatus
        
        ALL
        
        SUBMITTED
        
        VALIDATED
        
        REJECTED
        
        REFUNDED
        
        MANUAL
    End Enum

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
        ''' <summary>
        ''' The same credential block the other requests use, so account ID and pass phrase or token
        ''' go in one nested element, omitted while Nothing.
        ''' </summary>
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
        ''' <summary>
        ''' Auto-implemented properties serialize like the explicit ones above: each is an element
        ''' named after the property.
        ''' </summary>
        Public Property AccountID As String
        ''' <summary>
        ''' Decimal balance; 0 when the reply omits it, indistinguishable from an empty balance.
        ''' </summary>
        Public Property PostageBalance As Decimal
        Public Property AscendingBalance As Decimal
        ''' <summary>
        ''' String status here, although a class named AccountStatus also exists; XmlSerializer
        ''' reads this as plain element text.
        ''' </summary>
        Public Property AccountStatus As String
        Public Property DeviceID As String
    End Class

    ''' <summary>
    ''' Reply to AccountStatusRequest. Status reads 0 when absent; CertifiedIntermediary holds the
    ''' reported account data and stays Nothing when the element is missing.
    ''' </summary>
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

    ''' <summary>
    ''' Request to add funds. RecreditAmount is a string, so the amount is sent exactly as the
    ''' caller formatted it and no numeric check is applied here.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class RecreditRequest
        Inherits DataValidator
        Public Property RequesterID As String
        Public Property RequestID As String
        Public Property CertifiedIntermediary As CertifiedIntermediary
        ''' <summary>
        ''' Amount text sent verbatim; a value written with a comma decimal separator would reach
        ''' the service unchanged.
        ''' </summary>
        Public Property RecreditAmount As String
    End Class

    ''' <summary>
    ''' Reply to RecreditRequest, with the same shape as AccountStatusResponse.
    ''' BuyPostageCompletedEventArgs returns this type.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class RecreditRequestResponse
        Public Property Status As Integer
        Public Property ErrorMessage As String
        Public Property RequesterID As String
        Public Property RequestID As String
        ''' <summary>
        ''' Updated account data; Nothing when the reply omits it.
        ''' </summary>
        Public Property CertifiedIntermediary As CertifiedIntermediaryStatus
    End Class

    ''' <summary>
    ''' Pass-phrase change request: echo identifiers, nested credentials and the new phrase, each
    ''' omitted while Nothing.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class ChangePassPhraseRequest
        Inherits DataValidator
        Public Property RequesterID As String
        Public Property RequestID As String
        Public Property CertifiedIntermediary As CertifiedIntermediary
        ''' <summary>
        ''' New phrase as plain element text, placed after the CertifiedIntermediary element.
        ''' </summary>
        Public Property NewPassPhrase As String
    End Class

    ''' <summary>
    ''' Shared base of LabelRequest and PostageRateRequest. It declares no members; anything added
    ''' here would be written before each subclass's own elements in both requests.
    ''' </summary>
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
        ''' <summary>
        ''' A Double with no Specified flag, so an unset weight is sent as 0 rather than omitted.
        ''' </summary>
        Public Property WeightOz As Double
        Public Property MailpieceShape As String
        ''' <summary>
        ''' Nested Dimensions; when set, all three sizes are written, including zeros.
        ''' </summary>
        Public Property MailpieceDimensions As Dimensions
        ''' <summary>
        ''' Double value, written as 0 when unset.
        ''' </summary>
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
        ''' <summary>
        ''' The sender's street lines use the ReturnAddress names while the other sender fields use
        ''' From, and each element follows its property name exactly.
        ''' </summary>
        Public Property ReturnAddress1 As String
        Public Property ReturnAddress2 As String
        Public Property FromCity As String
        Public Property FromState As String
        Public Property FromPostalCode As String
        Public Property FromPhone As String
        Public Property FromEMail As String
        Public Property IntegratedFormType As String
        ''' <summary>
        ''' Uses the CustomsInfo class in the service's main namespace, not CustomsInfo1.
        ''' </summary>
        Public Property CustomsInfo As CustomsInfo
        Public Property GXGFedexTrackingNumber As String
        Public Property GXGUSPSTrackingNumber As String
        Public Property PrintConsolidatorLabel As String
        ''' <summary>
        ''' XmlAttribute works unqualified because of the Imports of System.Xml.Serialization. Test
        ''' and the four label settings after it sit on the request element itself.
        ''' </summary>
        <XmlAttribute()> Public Property Test As String
        <XmlAttribute()> Public Property LabelType As String
        <XmlAttribute()> Public Property LabelSubtype As String
        <XmlAttribute()> Public Property LabelSize As String
        ''' <summary>
        ''' Attribute string; no fixed list of formats is enforced here.
        ''' </summary>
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
        ''' <summary>
        ''' Element content of the customs declaration, each omitted while Nothing.
        ''' </summary>
        Public Property ContentsType As String
        Public Property ContentsExplanation As String
        Public Property InvoiceNumber As String
        ''' <summary>
        ''' Array with no XmlElement attribute, so the items nest inside a CustomsItems wrapper
        ''' element.
        ''' </summary>
        Public Property CustomsItems As CustomsItem()
    End Class

    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class CustomsItem
        Inherits DataValidator
        ''' <summary>
        ''' Customs line item in the main namespace. Quantity, Weight and Value are value types and
        ''' are written as 0 when unset.
        ''' </summary>
        Public Property Description As String
        Public Property Quantity As Integer
        ''' <summary>
        ''' Decimal weight, as in CustomsItem1.
        ''' </summary>
        Public Property Weight As Decimal
        Public Property Value As Decimal
        Public Property CountryOfOrigin As String
    End Class

    ''' <summary>
    ''' Rate request sharing the label request's base; it declares no members of its own.
    ''' </summary>
    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class PostageRateRequest
        Inherits CommonLabelRequestAndPostageRateRequest
    End Class

    ''' <summary>
    ''' Multi-rate request; it derives from DataValidator directly, not from the shared label base.
    ''' </summary>
    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class PostageRatesRequest
        Inherits DataValidator
    End Class

    ''' <summary>
    ''' Reply type for the single-rate call; it declares no members.
    ''' </summary>
    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class PostageRateResponse
    End Class

    ''' <summary>
    ''' Challenge-question request, declared only as a DataValidator subtype.
    ''' </summary>
    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class ChallengeQuestionRequest
        Inherits DataValidator
    End Class

    ''' <summary>
    ''' Void request, declared only as a DataValidator subtype.
    ''' </summary>
    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class VoidLabelRequest
        Inherits DataValidator
    End Class

    ''' <summary>
    ''' DDP rate request, declared only as a DataValidator subtype.
    ''' </summary>
    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class DdpRateRequest
        Inherits DataValidator
    End Class

    ''' <summary>
    ''' Extra-service rates request, declared only as a DataValidator subtype.
    ''' </summary>
    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class GetExtraServiceRatesRequest
        Inherits DataValidator
    End Class

    ''' <summary>
    ''' PIC number request, declared only as a DataValidator subtype.
    ''' </summary>
    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class PicNumberRequest
        Inherits DataValidator
    End Class

    ''' <summary>
    ''' Label number request, declared only as a DataValidator subtype.
    ''' </summary>
    <System.SerializableAttribute(), System.ComponentModel.DesignerCategoryAttribute("code"), System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class LabelNumberRequest
        Inherits DataValidator
    End Class

    ''' <summary>
    ''' Completion args for the non-XML reset call, consumed by
    ''' ResetSuspendedAccountCompletedEventHandler. Without DebuggerStepThrough, the debugger steps
    ''' into this class, unlike the other args classes.
    ''' </summary>
    Public Class ResetSuspendedAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Array passed in by the completing call; Result reads only its first element.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend constructor: only code in this assembly can create these args. The base class
        ''' records the error, the cancellation flag and the user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ResetSuspendedAccountRequestResponse
            Get
                ' Rethrows first: a stored error surfaces wrapped in TargetInvocationException,
                ' and a cancelled call raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary()
                ' Cast of element 0 to the reset reply; a Nothing element comes back as Nothing,
                ' so callers should check the result before reading Token.
                Return CType(Me.results(0), ResetSuspendedAccountRequestResponse)
            End Get
        End Property
    End Class

End Namespace
