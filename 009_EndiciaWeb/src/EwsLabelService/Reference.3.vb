Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EwsLabelService
    
    ''' <summary>
    ''' Every member is an XML attribute on the Discounts element. Booleans have no matching
    ''' Specified member, so all five flags are always written as "true" or "false". An unset flag
    ''' therefore sends false rather than being left out. Discount is also always written. An unset
    ''' field holds zero, which must be a defined MailDiscount member, or serialization throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Discounts
        
        Private discountField As MailDiscount
        
        Private cubicPricingField As Boolean
        
        Private flatRatePaddedEnvelopeField As Boolean
        
        Private halfPoundRateField As Boolean
        
        Private regionalRateBoxField As Boolean
        
        Private openAndDistributeField As Boolean
        
        ''' <summary>
        ''' Written as an attribute through the enum member's name. A value that is not a defined
        ''' member makes serialization throw, and unknown text in a reply makes reading throw.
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
    ''' Each member is a child element that is omitted when Nothing. On reading, a missing element
    ''' leaves the property Nothing, so callers must check before dereferencing. PriorityMail,
    ''' PMExpress and FCPS share the Discounts shape, while PMI, EMI and FCPIS use DiscountRates.
    ''' The two groups are not interchangeable.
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
    ''' Any serializable members of DataValidator are written before these elements. Each String
    ''' element is omitted when Nothing, and the rest follow the order of the properties below.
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
        
        ''' <summary>
        ''' Kept as a String so leading zeros survive. A code such as 01234 held in an Integer would
        ''' be sent as 1234. The add-on digits travel in their own element rather than joined with a
        ''' hyphen.
        ''' </summary>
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
    ''' Filled when a reply is read. Status is an Integer, so a reply without a Status element still
    ''' yields 0 rather than Nothing. The String members come back Nothing when their elements are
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
        
        ''' <summary>
        ''' A missing Status element leaves this 0 on reading, so 0 alone does not show that the
        ''' reply carried a status.
        ''' </summary>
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
    ''' Same reading rules as ChallengeQuestionResponse: Status defaults to 0 when its element is
    ''' missing, and Token, like the other strings, stays Nothing if the reply leaves it out.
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
    ''' The From members are child elements, and ImageResolution through SearchZip are attributes on
    ''' the same element. Adding or removing an XmlAttribute marker moves a value between those two
    ''' forms, and the service will no longer find it where it looks. Attributes left Nothing are
    ''' omitted.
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
        
        Private imageResolutionField As String
        
        Private imageFormatField As String
        
        Private submissionIDField As String
        
        Private costCenterField As String
        
        Private formTypeField As String
        
        Private referenceIDField As String
        
        Private searchZipField As String
        
        ''' <summary>
        ''' Child elements are written in the order the properties appear, so keep FromName through
        ''' FromZip in this sequence when editing.
        ''' </summary>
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
    ''' Every member is an attribute on the request element, and string attributes left Nothing are
    ''' omitted. TransactionType and RefundStatus have no Specified member, so they are always sent,
    ''' even when the caller meant no filter. An unset field holds zero, which must be a defined
    ''' member of its enum, or serialization throws.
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
        
        Private transactionTypeField As GetTransactionsType
        
        Private startingTransactionIDField As String
        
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
        
        ''' <summary>
        ''' A String, not a date, so the value is sent exactly as set with no conversion or culture
        ''' handling. The caller owns the format, and this class does not check that start precedes
        ''' end.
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
    ''' PackageStatus is an enum attribute with no Specified member, so it is always written. Zero
    ''' must be a defined GetPackageStatus member, or serialization throws. The string attributes
    ''' are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackageStatusRequestOptions
        
        Private costCenterField As String
        
        Private referenceIDField As String
        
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
    ''' Both values are attributes, omitted when Nothing and otherwise sent as given. Nothing here
    ''' checks them against any list.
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
    ''' Each reason is a Boolean attribute that is always written. Nothing here makes them
    ''' exclusive, so several can be true at once, and all false still sends five "false"
    ''' attributes.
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
    ''' Account and routing numbers are child elements, while PaymentType is an attribute on the
    ''' same element. PaymentType has no Specified member, so it is always sent. An unset field
    ''' holds zero, which must be a defined PaymentTypes member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class UpdateACHInformation
        
        Private checkingAccountNumberField As String
        
        Private checkingAccountRoutingNumberField As String
        
        Private paymentTypeField As PaymentTypes
        
        Public Property CheckingAccountNumber() As String
            Get
                Return Me.checkingAccountNumberField
            End Get
            Set
                Me.checkingAccountNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String keeps any leading zero. A routing number beginning with 0, held as an Integer,
        ''' would lose that digit on the wire.
        ''' </summary>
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
    ''' Card details are child elements written in property order, and PaymentType alone is an
    ''' attribute. CreditCardType and CreditCardExpMonth are enum elements with no Specified member,
    ''' so both are always sent. An unset value holds zero, which must be a defined member, or
    ''' serialization throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class UpdateCreditCardInformation
        
        Private creditCardNumberField As String
        
        Private creditCardCVVField As String
        
        Private creditCardAddressField As String
        
        Private creditCardAddress2Field As String
        
        Private creditCardAddress3Field As String
        
        Private creditCardCityField As String
        
        Private creditCardStateField As String
        
        Private creditCardZipCodeField As String
        
        Private creditCardCountryCodeField As String
        
        Private creditCardTypeField As CreditCardType
        
        Private creditCardExpMonthField As CreditCardMonth
        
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
        
        ''' <summary>
        ''' A String, so whatever text is set is sent unchanged. Nothing here checks its length or
        ''' range.
        ''' </summary>
        Public Property CreditCardExpYear() As String
            Get
                Return Me.creditCardExpYearField
            End Get
            Set
                Me.creditCardExpYearField = value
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
    ''' Written under the XML type name DataValidator in the LabelNumberService.Core namespace. The
    ''' CLR name ends in 1 because this namespace already has a DataValidator, which Address
    ''' inherits from. The XmlInclude entries let XmlSerializer write CustomsInfo1 and CustomsItem1
    ''' through a member typed as this base, tagging them with xsi:type, and read them back the same
    ''' way. A new subtype that has to travel like this needs its own XmlInclude entry here.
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
        ''' XmlSerializer creates instances through a public parameterless constructor when it reads
        ''' a reply. Without one, building a serializer for this type fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The wire name is CustomsItem, qualified by LabelNumberService.Core rather than the
    ''' LabelService namespace the other types here use. Changing TypeName or Namespace changes the
    ''' element the service receives and expects back.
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
        ''' Decimal is written through XmlConvert with invariant formatting, so 1.5 goes out as
        ''' "1.5" even where the machine culture uses a comma. It has no Specified member, so an
        ''' unset weight is still sent, as 0.
        ''' </summary>
        Private weightField As Decimal
        
        Private valueField As Decimal
        
        Private hSTariffNumberField As String
        
        Private countryOfOriginField As String
        
        ''' <summary>
        ''' The public parameterless constructor is what XmlSerializer uses to create each item it
        ''' reads from a CustomsItems list.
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
        
        ''' <summary>
        ''' An Integer element is always written, so an unset quantity sends 0 rather than being
        ''' omitted.
        ''' </summary>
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
        
        ''' <summary>
        ''' Always written, like Weight, so an item left unset declares a value of 0. The same
        ''' invariant formatting applies: 12.75 is sent as "12.75".
        ''' </summary>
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
    ''' The wire name is CustomsInfo, in the same LabelNumberService.Core namespace as CustomsItem,
    ''' so its child elements are qualified apart from the LabelService types.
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
        ''' The element name comes from this property name, and the public property must keep it for
        ''' the wire name to stay the same.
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
        
        Private sDRValueField As Decimal
        
        Private itnEeiNumberField As String
        
        Private customsItemsField() As CustomsItem1
        
        ''' <summary>
        ''' XmlSerializer needs this public parameterless constructor to rebuild the object when
        ''' reading.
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
        
        ''' <summary>
        ''' The element name is taken from the property name as spelled here. The service matches
        ''' that exact text, so renaming the property changes the XML it receives.
        ''' </summary>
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
        
        ''' <summary>
        ''' Always written, with 0 when unset, in invariant decimal format.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Nothing array leaves the CustomsItems element out entirely. An empty array writes an
        ''' empty CustomsItems element. Each entry becomes one child element inside it, in array
        ''' order.
        ''' </summary>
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
    ''' Both members are String child elements, omitted when Nothing. A reply without them leaves
    ''' both Nothing.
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
    ''' All eleven members are String child elements, each omitted when Nothing and written in the
    ''' order shown. Nothing here checks them or links one field to another.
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
    ''' Both members are String child elements, omitted when Nothing.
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
        
        ''' <summary>
        ''' XML names are case-sensitive and taken from the property name, so this element is
        ''' eVSMailerId with a lowercase e. Renaming it to EVSMailerId would send an element the
        ''' service does not match.
        ''' </summary>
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
    ''' PostagePrice is a String attribute, omitted when Nothing and otherwise sent unchanged, with
    ''' no check of its content here.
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
    
End Namespace
