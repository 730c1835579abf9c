' Holds the data classes that XmlSerializer maps to and from the label service's XML replies. Each
' class is a set of private backing fields behind public read/write properties, with no logic of
' its own. XmlSerializer builds each instance through its public parameterless constructor and
' then fills it property by property. Properties marked XmlAttributeAttribute travel as attributes
' on the type's start tag, and all others become child elements written in declaration order.
' Replies nest: TransactionsListingResponse holds Transaction records; PackageStatusResponse holds
' StatusResponse, then StatusEventList, then TrackingResult; and PostageRatesResponse holds
' PostagePrice, which combines Postage and Fees, and Fees in turn holds GroupedExtraServices.
Namespace EwsLabelService

    ''' <summary>
    ''' One transaction record as it appears inside TransactionsListingResponse.TransactionsResults.
    ''' Each class here repeats the same attributes. XmlTypeAttribute puts the type in the service's
    ''' XML namespace, so elements in any other namespace are not matched. SerializableAttribute
    ''' also allows runtime field serialization. DebuggerStepThroughAttribute makes the debugger
    ''' step over these accessors. DesignerCategoryAttribute("code") keeps Visual Studio from
    ''' opening the file in a designer.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class Transaction

        Private pICField As String
        ''' <summary>
        ''' Long is a value type, so this starts at 0 and stays 0 when the XML has no TransactionID
        ''' element; an absent ID and an ID of 0 therefore look the same to callers.
        ''' </summary>
        Private transactionIDField As Long
        Private pieceIDField As String
        ''' <summary>
        ''' Amount, Weight, Zone, CubicFt and RetailAmount are strings, so their text is copied
        ''' without numeric parsing and conversion is left to callers. Culture matters there:
        ''' Decimal.Parse("1.25") under a culture that uses '.' as the group separator yields 125,
        ''' not 1.25, so such text should be parsed with CultureInfo.InvariantCulture.
        ''' </summary>
        Private amountField As String
        Private weightField As String
        Private mailClassField As String
        ''' <summary>
        ''' Refers to a TransactionAddress object and stays Nothing when the reply has no ToAddress
        ''' element. The same holds for fromAddressField, so reading ToAddress or FromAddress
        ''' members without a Nothing check can throw NullReferenceException.
        ''' </summary>
        Private toAddressField As TransactionAddress
        Private fromAddressField As TransactionAddress
        Private costCenterField As String
        Private referenceIDField As String
        Private retailAccountIDField As String
        Private retailAmountField As String
        Private contractIDField As String
        Private statusField As TransactionStatus
        Private zoneField As String
        Private cubicFtField As String
        Private refundDetailsField As TransactionRefundDetails
        ''' <summary>
        ''' Holds one Adjustment per transaction, whereas TransactionsListingResponse exposes an
        ''' Adjustment array under the same property name. Code that moves data between the two has
        ''' to handle the different shapes.
        ''' </summary>
        Private adjustmentsDetailsField As Adjustment
        Private transactionTypeField As TransactionType
        Private transactionDateTimeField As String
        Private postmarkDateField As String
        Private refundStatusField As String

        ''' <summary>
        ''' XmlSerializer needs this public parameterless constructor to create the object before
        ''' filling it. It sets no field, so strings and object references start as Nothing and
        ''' numeric fields as 0 until the matching XML is read. Every class here has the same kind
        ''' of empty constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Like every member here without an attribute, this is a child element, written in
        ''' declaration order. If the string is Nothing at serialization time, the element is left
        ''' out rather than written empty.
        ''' </summary>
        Public Property PIC() As String
            Get
                Return Me.pICField
            End Get
            Set(ByVal value As String)
                Me.pICField = value
            End Set
        End Property

        ''' <summary>
        ''' Read as xs:long. Text that is not a whole number, or a number beyond Long's range, makes
        ''' the whole deserialization call fail instead of leaving this property at 0.
        ''' </summary>
        Public Property TransactionID() As Long
            Get
                Return Me.transactionIDField
            End Get
            Set(ByVal value As Long)
                Me.transactionIDField = value
            End Set
        End Property

        Public Property PieceID() As String
            Get
                Return Me.pieceIDField
            End Get
            Set(ByVal value As String)
                Me.pieceIDField = value
            End Set
        End Property

        Public Property Amount() As String
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As String)
                Me.amountField = value
            End Set
        End Property

        Public Property Weight() As String
            Get
                Return Me.weightField
            End Get
            Set(ByVal value As String)
                Me.weightField = value
            End Set
        End Property

        Public Property MailClass() As String
            Get
                Return Me.mailClassField
            End Get
            Set(ByVal value As String)
                Me.mailClassField = value
            End Set
        End Property

        Public Property ToAddress() As TransactionAddress
            Get
                Return Me.toAddressField
            End Get
            Set(ByVal value As TransactionAddress)
                Me.toAddressField = value
            End Set
        End Property

        Public Property FromAddress() As TransactionAddress
            Get
                Return Me.fromAddressField
            End Get
            Set(ByVal value As TransactionAddress)
                Me.fromAddressField = value
            End Set
        End Property

        Public Property CostCenter() As String
            Get
                Return Me.costCenterField
            End Get
            Set(ByVal value As String)
                Me.costCenterField = value
            End Set
        End Property

        Public Property ReferenceID() As String
            Get
                Return Me.referenceIDField
            End Get
            Set(ByVal value As String)
                Me.referenceIDField = value
            End Set
        End Property

        Public Property RetailAccountID() As String
            Get
                Return Me.retailAccountIDField
            End Get
            Set(ByVal value As String)
                Me.retailAccountIDField = value
            End Set
        End Property

        Public Property RetailAmount() As String
            Get
                Return Me.retailAmountField
            End Get
            Set(ByVal value As String)
                Me.retailAmountField = value
            End Set
        End Property

        Public Property ContractID() As String
            Get
                Return Me.contractIDField
            End Get
            Set(ByVal value As String)
                Me.contractIDField = value
            End Set
        End Property

        Public Property Status() As TransactionStatus
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As TransactionStatus)
                Me.statusField = value
            End Set
        End Property

        Public Property Zone() As String
            Get
                Return Me.zoneField
            End Get
            Set(ByVal value As String)
                Me.zoneField = value
            End Set
        End Property

        Public Property CubicFt() As String
            Get
                Return Me.cubicFtField
            End Get
            Set(ByVal value As String)
                Me.cubicFtField = value
            End Set
        End Property

        Public Property RefundDetails() As TransactionRefundDetails
            Get
                Return Me.refundDetailsField
            End Get
            Set(ByVal value As TransactionRefundDetails)
                Me.refundDetailsField = value
            End Set
        End Property

        Public Property AdjustmentsDetails() As Adjustment
            Get
                Return Me.adjustmentsDetailsField
            End Get
            Set(ByVal value As Adjustment)
                Me.adjustmentsDetailsField = value
            End Set
        End Property

        ''' <summary>
        ''' Read from an attribute on the Transaction start tag rather than from a child element.
        ''' Turning it into an element would stop it from matching XML that carries it as an
        ''' attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TransactionType() As TransactionType
            Get
                Return Me.transactionTypeField
            End Get
            Set(ByVal value As TransactionType)
                Me.transactionTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text, so no date parsing or time-zone conversion happens during deserialization.
        ''' Comparing two values as strings orders them lexically, not by time, unless the text
        ''' format happens to sort that way.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TransactionDateTime() As String
            Get
                Return Me.transactionDateTimeField
            End Get
            Set(ByVal value As String)
                Me.transactionDateTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Handled as text, the same as TransactionDateTime. A missing attribute leaves Nothing
        ''' here, not an empty string, so String.IsNullOrEmpty covers both cases.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property PostmarkDate() As String
            Get
                Return Me.postmarkDateField
            End Get
            Set(ByVal value As String)
                Me.postmarkDateField = value
            End Set
        End Property

        ''' <summary>
        ''' A string attribute with no parsing or allowed-value check. Whatever text the XML carries
        ''' is stored as is, and Nothing is stored when the attribute is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property RefundStatus() As String
            Get
                Return Me.refundStatusField
            End Get
            Set(ByVal value As String)
                Me.refundStatusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a transaction listing request. It carries the Transaction records, a separate
    ''' Adjustment array, echo fields for requester and request, and three attributes on its own
    ''' start tag. The attributes (StartingTransactionID, EndingTransactionID, CompleteDataSet) are
    ''' read from the response element itself; every other member comes from child elements.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TransactionsListingResponse

        Private statusField As Integer
        Private errorMessageField As String
        Private requesterIDField As String
        Private requestIDField As String
        Private transactionsResultsField() As Transaction
        Private responseOptionsField As TransactionsResponseOptions
        Private adjustmentsDetailsField() As Adjustment
        Private startingTransactionIDField As Long
        Private endingTransactionIDField As Long
        Private completeDataSetField As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' An Integer element that reads as 0 when absent, so a 0 from an omitted element and a 0
        ''' sent by the service cannot be told apart here.
        ''' </summary>
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set(ByVal value As String)
                Me.requesterIDField = value
            End Set
        End Property

        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(ByVal value As String)
                Me.requestIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Without XmlElementAttribute, XmlSerializer expects a wrapper element named
        ''' TransactionsResults with one child element per Transaction. A missing wrapper leaves
        ''' this Nothing. The setter stores the caller's array reference itself, not a copy, so
        ''' later edits to that array show through this property.
        ''' </summary>
        Public Property TransactionsResults() As Transaction()
            Get
                Return Me.transactionsResultsField
            End Get
            Set(ByVal value As Transaction())
                Me.transactionsResultsField = value
            End Set
        End Property

        Public Property ResponseOptions() As TransactionsResponseOptions
            Get
                Return Me.responseOptionsField
            End Get
            Set(ByVal value As TransactionsResponseOptions)
                Me.responseOptionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same wrapped-array handling as TransactionsResults. These adjustments are held
        ''' apart from each Transaction's own AdjustmentsDetails, and nothing in this class links
        ''' the two.
        ''' </summary>
        Public Property AdjustmentsDetails() As Adjustment()
            Get
                Return Me.adjustmentsDetailsField
            End Get
            Set(ByVal value As Adjustment())
                Me.adjustmentsDetailsField = value
            End Set
        End Property

        ''' <summary>
        ''' A Long attribute on the response element that stays 0 when missing.
        ''' PackageStatusResponse has attributes with the same names typed as String, so values from
        ''' the two replies need converting before numeric comparison.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property StartingTransactionID() As Long
            Get
                Return Me.startingTransactionIDField
            End Get
            Set(ByVal value As Long)
                Me.startingTransactionIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EndingTransactionID() As Long
            Get
                Return Me.endingTransactionIDField
            End Get
            Set(ByVal value As Long)
                Me.endingTransactionIDField = value
            End Set
        End Property

        ''' <summary>
        ''' A Boolean attribute parsed with XML Schema rules, which accept only true, false, 1 and
        ''' 0. Text such as "True" with a capital letter makes deserialization fail rather than
        ''' yielding True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CompleteDataSet() As Boolean
            Get
                Return Me.completeDataSetField
            End Get
            Set(ByVal value As Boolean)
                Me.completeDataSetField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a sign-up request. Unlike most reply types here, it has no Status member, only
    ''' ErrorMessage alongside the request echo fields, a Token string and two numeric identifiers.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class UserSignUpResponse

        Private errorMessageField As String
        Private requesterIDField As String
        Private requestIDField As String
        Private tokenField As String
        Private confirmationNumberField As Long
        Private accountIDField As Long

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set(ByVal value As String)
                Me.requesterIDField = value
            End Set
        End Property

        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(ByVal value As String)
                Me.requestIDField = value
            End Set
        End Property

        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set(ByVal value As String)
                Me.tokenField = value
            End Set
        End Property

        ''' <summary>
        ''' ConfirmationNumber and AccountID are Long value types, so when either element is missing
        ''' the property reads 0 rather than Nothing; a test for Nothing cannot detect their
        ''' absence.
        ''' </summary>
        Public Property ConfirmationNumber() As Long
            Get
                Return Me.confirmationNumberField
            End Get
            Set(ByVal value As Long)
                Me.confirmationNumberField = value
            End Set
        End Property

        Public Property AccountID() As Long
            Get
                Return Me.accountIDField
            End Get
            Set(ByVal value As Long)
                Me.accountIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One retail account record. Unlike Transaction, its money values are typed Decimal, so
    ''' XmlSerializer parses them with culture-invariant XML rules: "12.50" becomes 12.50 whatever
    ''' the thread culture, and malformed text fails the whole read. SignupDate is likewise parsed
    ''' into a Date.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class RetailAccount

        ''' <summary>
        ''' Integer range tops out at 2147483647, so an account number of 2147483648 in the XML
        ''' overflows and fails deserialization. This differs from Transaction.TransactionID, which
        ''' is a Long.
        ''' </summary>
        Private accountNumberField As Integer
        Private nameField As String
        Private companyNameField As String
        Private phoneNumberField As String
        Private phoneExtField As String
        Private faxNumberField As String
        Private emailAddressField As String
        Private referredByField As String
        ''' <summary>
        ''' Parsed from xs:dateTime text. When the element is absent, the field keeps Date's
        ''' default, 1/1/0001 00:00:00 (Date.MinValue), rather than any "no date" marker.
        ''' </summary>
        Private signupDateField As Date
        Private domesticContractIdField As String
        Private internationalContractIdField As String
        Private physicalAddressField As String
        Private physicalCityField As String
        Private physicalStateField As String
        Private physicalZipField As String
        Private accountStatusField As String
        ''' <summary>
        ''' Purchased, Printed, Refunded and Balance are four independent Decimal values. Nothing
        ''' here computes any of them from the others or checks that they agree, and each reads 0
        ''' when its element is missing.
        ''' </summary>
        Private purchasedField As Decimal
        Private printedField As Decimal
        Private refundedField As Decimal
        Private balanceField As Decimal

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property AccountNumber() As Integer
            Get
                Return Me.accountNumberField
            End Get
            Set(ByVal value As Integer)
                Me.accountNumberField = value
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set(ByVal value As String)
                Me.companyNameField = value
            End Set
        End Property

        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(ByVal value As String)
                Me.phoneNumberField = value
            End Set
        End Property

        Public Property PhoneExt() As String
            Get
                Return Me.phoneExtField
            End Get
            Set(ByVal value As String)
                Me.phoneExtField = value
            End Set
        End Property

        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set(ByVal value As String)
                Me.faxNumberField = value
            End Set
        End Property

        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set(ByVal value As String)
                Me.emailAddressField = value
            End Set
        End Property

        Public Property ReferredBy() As String
            Get
                Return Me.referredByField
            End Get
            Set(ByVal value As String)
                Me.referredByField = value
            End Set
        End Property

        Public Property SignupDate() As Date
            Get
                Return Me.signupDateField
            End Get
            Set(ByVal value As Date)
                Me.signupDateField = value
            End Set
        End Property

        Public Property DomesticContractId() As String
            Get
                Return Me.domesticContractIdField
            End Get
            Set(ByVal value As String)
                Me.domesticContractIdField = value
            End Set
        End Property

        Public Property InternationalContractId() As String
            Get
                Return Me.internationalContractIdField
            End Get
            Set(ByVal value As String)
                Me.internationalContractIdField = value
            End Set
        End Property

        Public Property PhysicalAddress() As String
            Get
                Return Me.physicalAddressField
            End Get
            Set(ByVal value As String)
                Me.physicalAddressField = value
            End Set
        End Property

        Public Property PhysicalCity() As String
            Get
                Return Me.physicalCityField
            End Get
            Set(ByVal value As String)
                Me.physicalCityField = value
            End Set
        End Property

        Public Property PhysicalState() As String
            Get
                Return Me.physicalStateField
            End Get
            Set(ByVal value As String)
                Me.physicalStateField = value
            End Set
        End Property

        Public Property PhysicalZip() As String
            Get
                Return Me.physicalZipField
            End Get
            Set(ByVal value As String)
                Me.physicalZipField = value
            End Set
        End Property

        Public Property AccountStatus() As String
            Get
                Return Me.accountStatusField
            End Get
            Set(ByVal value As String)
                Me.accountStatusField = value
            End Set
        End Property

        Public Property Purchased() As Decimal
            Get
                Return Me.purchasedField
            End Get
            Set(ByVal value As Decimal)
                Me.purchasedField = value
            End Set
        End Property

        Public Property Printed() As Decimal
            Get
                Return Me.printedField
            End Get
            Set(ByVal value As Decimal)
                Me.printedField = value
            End Set
        End Property

        Public Property Refunded() As Decimal
            Get
                Return Me.refundedField
            End Get
            Set(ByVal value As Decimal)
                Me.refundedField = value
            End Set
        End Property

        Public Property Balance() As Decimal
            Get
                Return Me.balanceField
            End Get
            Set(ByVal value As Decimal)
                Me.balanceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a RetailAccount array. Here Status and ErrorMessage are XML attributes on the response
    ''' element, while most other reply types carry the same names as child elements, so a shared
    ''' reader cannot assume one shape for them.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")> _
    Public Class RetailAccountsResponse

        Private retailAccountsField() As RetailAccount
        Private statusField As Integer
        Private errorMessageField As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' An empty wrapper element yields a zero-length array, while a missing wrapper yields
        ''' Nothing. Test for both Nothing and Length = 0 before indexing element 0.
        ''' </summary>
        Public Property RetailAccounts() As RetailAccount()
            Get
                Return Me.retailAccountsField
            End Get
            Set(ByVal value As RetailAccount())
                Me.retailAccountsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A single status string carried as an attribute. An element with no Status attribute still
    ''' produces an instance, with Status set to Nothing.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")> _
    Public Class TrackingResult

        Private statusField As String

        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As String)
                Me.statusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One tracking event for a package. StatusCode, StatusDescription, EventDateTime and
    ''' TrackingSummary are all plain text with no parsing, and TrackingResults nests further
    ''' TrackingResult items inside a wrapper element.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class StatusEventList

        Private statusCodeField As String
        Private statusDescriptionField As String
        Private eventDateTimeField As String
        Private trackingSummaryField As String
        Private trackingResultsField() As TrackingResult

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property StatusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set(ByVal value As String)
                Me.statusCodeField = value
            End Set
        End Property

        Public Property StatusDescription() As String
            Get
                Return Me.statusDescriptionField
            End Get
            Set(ByVal value As String)
                Me.statusDescriptionField = value
            End Set
        End Property

        Public Property EventDateTime() As String
            Get
                Return Me.eventDateTimeField
            End Get
            Set(ByVal value As String)
                Me.eventDateTimeField = value
            End Set
        End Property

        Public Property TrackingSummary() As String
            Get
                Return Me.trackingSummaryField
            End Get
            Set(ByVal value As String)
                Me.trackingSummaryField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same wrapper-element rule as other arrays here. Each item's only data is its
        ''' Status attribute, so an item is an empty-bodied element with that attribute.
        ''' </summary>
        Public Property TrackingResults() As TrackingResult()
            Get
                Return Me.trackingResultsField
            End Get
            Set(ByVal value As TrackingResult())
                Me.trackingResultsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Status details for one piece. TransactionID is a String here but a Long in Transaction, so
    ''' matching the two needs a conversion. For example, Long 42 matches the text "42" after
    ''' 42.ToString(), but not the text "042"; Long.Parse("042") gives 42 and does match.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class StatusResponse

        Private picNumberField As String
        Private pieceIdField As String
        Private transactionIDField As String
        Private packageStatusEventListField() As StatusEventList

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property PicNumber() As String
            Get
                Return Me.picNumberField
            End Get
            Set(ByVal value As String)
                Me.picNumberField = value
            End Set
        End Property

        Public Property PieceId() As String
            Get
                Return Me.pieceIdField
            End Get
            Set(ByVal value As String)
                Me.pieceIdField = value
            End Set
        End Property

        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set(ByVal value As String)
                Me.transactionIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the ordered StatusEventList entries for this piece inside a PackageStatusEventList
        ''' wrapper element. Items keep the order they appear in the XML, and nothing here sorts
        ''' them by EventDateTime.
        ''' </summary>
        Public Property PackageStatusEventList() As StatusEventList()
            Get
                Return Me.packageStatusEventListField
            End Get
            Set(ByVal value As StatusEventList())
                Me.packageStatusEventListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a package status request. It holds a StatusResponse array, each holding
    ''' StatusEventList items, each holding TrackingResult items. Its range attributes are text, and
    ''' CompleteDataSet follows the same Boolean attribute rules as in TransactionsListingResponse.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class PackageStatusResponse

        Private statusField As Integer
        Private errorMessageField As String
        Private requesterIDField As String
        Private requestIDField As String
        Private packageStatusField() As StatusResponse
        Private startingTransactionIDField As String
        Private endingTransactionIDField As String
        Private completeDataSetField As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set(ByVal value As String)
                Me.requesterIDField = value
            End Set
        End Property

        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(ByVal value As String)
                Me.requestIDField = value
            End Set
        End Property

        Public Property PackageStatus() As StatusResponse()
            Get
                Return Me.packageStatusField
            End Get
            Set(ByVal value As StatusResponse())
                Me.packageStatusField = value
            End Set
        End Property

        ''' <summary>
        ''' String attribute, unlike the Long of the same name in TransactionsListingResponse. No
        ''' numeric parsing happens, so text such as "0100" keeps its leading zero and a non-numeric
        ''' value does not fail deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property StartingTransactionID() As String
            Get
                Return Me.startingTransactionIDField
            End Get
            Set(ByVal value As String)
                Me.startingTransactionIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EndingTransactionID() As String
            Get
                Return Me.endingTransactionIDField
            End Get
            Set(ByVal value As String)
                Me.endingTransactionIDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property CompleteDataSet() As Boolean
            Get
                Return Me.completeDataSetField
            End Get
            Set(ByVal value As Boolean)
                Me.completeDataSetField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Manifest reply holding a status, an error message, an Integer manifest ID and an array of
    ''' strings. The ID reads 0 when its element is missing.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class DHLeCManifestResponse

        Private statusField As Integer
        Private errorMessageField As String
        Private dHLeCDomesticManifestIDField As Integer
        Private driversSummaryManifestField() As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        Public Property DHLeCDomesticManifestID() As Integer
            Get
                Return Me.dHLeCDomesticManifestIDField
            End Get
            Set(ByVal value As Integer)
                Me.dHLeCDomesticManifestIDField = value
            End Set
        End Property

        ''' <summary>
        ''' A String array without item attributes, so XmlSerializer expects a
        ''' DriversSummaryManifest wrapper whose children are elements named "string", one per array
        ''' entry. Entries keep their XML order.
        ''' </summary>
        Public Property DriversSummaryManifest() As String()
            Get
                Return Me.driversSummaryManifestField
            End Get
            Set(ByVal value As String())
                Me.driversSummaryManifestField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Manifest reply with only status, error text and an Integer ManifestID. There is no payload
    ''' array, and a missing ManifestID element reads as 0.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class DhlgmManifestResponse

        Private statusField As Integer
        Private errorMessageField As String
        Private manifestIDField As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        Public Property ManifestID() As Integer
            Get
                Return Me.manifestIDField
            End Get
            Set(ByVal value As Integer)
                Me.manifestIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Status-only reply carrying Status, ErrorMessage and the two request echo strings, with no
    ''' other payload. UpdatePaymentInfoResponse has the same four members but stays a separate
    ''' type, so each maps to its own XML type name.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")> _
    Public Class SetPendingCloseAccountResponse

        Private statusField As Integer
        Private errorMessageField As String
        Private requesterIDField As String
        Private requestIDField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set(ByVal value As String)
                Me.requesterIDField = value
            End Set
        End Property

        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(ByVal value As String)
                Me.requestIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a rate request: one status, one error message and the list of PostagePrice quotes.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class PostageRatesResponse

        Private statusField As Integer
        Private errorMessageField As String
        Private postagePriceField() As PostagePrice

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElementAttribute flattens this array, so each PostagePrice is a direct child of the
        ''' response element with no wrapper around the list. Without it, XmlSerializer would treat
        ''' the first PostagePrice element as a wrapper, and the flat quotes would no longer be read
        ''' as the list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PostagePrice")> _
        Public Property PostagePrice() As PostagePrice()
            Get
                Return Me.postagePriceField
            End Get
            Set(ByVal value As PostagePrice())
                Me.postagePriceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One rate quote. Postage and Fees each carry their own TotalAmount attribute, and this class
    ''' has a third. Nothing here sums Postage.TotalAmount and Fees.TotalAmount into TotalAmount:
    ''' with 7.50 and 2.00 in the XML, TotalAmount is whatever the XML says, not a computed 9.50.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")> _
    Public Class PostagePrice

        Private mailClassField As String
        Private postageField As Postage
        Private feesField As Fees
        Private deliveryTimeDaysField As String
        Private estimatedDeliveryDateField As String
        Private ddpRateField As Decimal
        Private totalAmountField As Decimal

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property MailClass() As String
            Get
                Return Me.mailClassField
            End Get
            Set(ByVal value As String)
                Me.mailClassField = value
            End Set
        End Property

        Public Property Postage() As Postage
            Get
                Return Me.postageField
            End Get
            Set(ByVal value As Postage)
                Me.postageField = value
            End Set
        End Property

        Public Property Fees() As Fees
            Get
                Return Me.feesField
            End Get
            Set(ByVal value As Fees)
                Me.feesField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text, so the value is not checked as a number and any wording the XML carries
        ''' passes through unchanged. The same holds for EstimatedDeliveryDate, which gets no date
        ''' parsing.
        ''' </summary>
        Public Property DeliveryTimeDays() As String
            Get
                Return Me.deliveryTimeDaysField
            End Get
            Set(ByVal value As String)
                Me.deliveryTimeDaysField = value
            End Set
        End Property

        Public Property EstimatedDeliveryDate() As String
            Get
                Return Me.estimatedDeliveryDateField
            End Get
            Set(ByVal value As String)
                Me.estimatedDeliveryDateField = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal element, unlike the text members beside it. A missing element reads 0, the
        ''' same as a zero rate.
        ''' </summary>
        Public Property DdpRate() As Decimal
            Get
                Return Me.ddpRateField
            End Get
            Set(ByVal value As Decimal)
                Me.ddpRateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TotalAmount() As Decimal
            Get
                Return Me.totalAmountField
            End Get
            Set(ByVal value As Decimal)
                Me.totalAmountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The postage part of a quote. MailService, Zone, IntraBMC and Pricing are plain strings, and
    ''' TotalAmount is a Decimal attribute on the element.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Postage

        Private mailServiceField As String
        Private zoneField As String
        Private intraBMCField As String
        Private pricingField As String
        Private totalAmountField As Decimal

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property MailService() As String
            Get
                Return Me.mailServiceField
            End Get
            Set(ByVal value As String)
                Me.mailServiceField = value
            End Set
        End Property

        Public Property Zone() As String
            Get
                Return Me.zoneField
            End Get
            Set(ByVal value As String)
                Me.zoneField = value
            End Set
        End Property

        Public Property IntraBMC() As String
            Get
                Return Me.intraBMCField
            End Get
            Set(ByVal value As String)
                Me.intraBMCField = value
            End Set
        End Property

        Public Property Pricing() As String
            Get
                Return Me.pricingField
            End Get
            Set(ByVal value As String)
                Me.pricingField = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal attribute parsed with invariant XML number rules, so "7.5" reads as 7.5 in any
        ''' thread culture. Text with a comma decimal such as "7,5" fails deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TotalAmount() As Decimal
            Get
                Return Me.totalAmountField
            End Get
            Set(ByVal value As Decimal)
                Me.totalAmountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The fee part of a quote: nineteen individual Decimal fees, one GroupedExtraServices object
    ''' and a TotalAmount attribute. Each fee reads 0 when its element is absent, so a missing fee
    ''' and a zero fee look the same, and no member here adds the fees up.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")> _
    Public Class Fees

        Private certificateOfMailingField As Decimal
        Private certifiedMailField As Decimal
        Private collectOnDeliveryField As Decimal
        Private deliveryConfirmationField As Decimal
        Private electronicReturnReceiptField As Decimal
        Private insuredMailField As Decimal
        Private registeredMailField As Decimal
        Private restrictedDeliveryField As Decimal
        Private returnReceiptField As Decimal
        Private returnReceiptForMerchandiseField As Decimal
        Private signatureConfirmationField As Decimal
        Private specialHandlingField As Decimal
        Private merchandiseReturnField As Decimal
        Private openAndDistributeField As Decimal
        Private adultSignatureField As Decimal
        Private adultSignatureRestrictedDeliveryField As Decimal
        Private liveAnimalSurchargeField As Decimal
        Private fragileHandlingField As Decimal
        Private aMDeliveryField As Decimal
        Private groupedExtraServicesField As GroupedExtraServices
        Private totalAmountField As Decimal

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Decimal is a value type with no matching Specified property or default-value attribute,
        ''' so XmlSerializer writes this element even when it is 0. The same holds for every fee
        ''' here, so serializing a Fees object emits all nineteen fee elements.
        ''' </summary>
        Public Property CertificateOfMailing() As Decimal
            Get
                Return Me.certificateOfMailingField
            End Get
            Set(ByVal value As Decimal)
                Me.certificateOfMailingField = value
            End Set
        End Property

        Public Property CertifiedMail() As Decimal
            Get
                Return Me.certifiedMailField
            End Get
            Set(ByVal value As Decimal)
                Me.certifiedMailField = value
            End Set
        End Property

        Public Property CollectOnDelivery() As Decimal
            Get
                Return Me.collectOnDeliveryField
            End Get
            Set(ByVal value As Decimal)
                Me.collectOnDeliveryField = value
            End Set
        End Property

        Public Property DeliveryConfirmation() As Decimal
            Get
                Return Me.deliveryConfirmationField
            End Get
            Set(ByVal value As Decimal)
                Me.deliveryConfirmationField = value
            End Set
        End Property

        Public Property ElectronicReturnReceipt() As Decimal
            Get
                Return Me.electronicReturnReceiptField
            End Get
            Set(ByVal value As Decimal)
                Me.electronicReturnReceiptField = value
            End Set
        End Property

        Public Property InsuredMail() As Decimal
            Get
                Return Me.insuredMailField
            End Get
            Set(ByVal value As Decimal)
                Me.insuredMailField = value
            End Set
        End Property

        Public Property RegisteredMail() As Decimal
            Get
                Return Me.registeredMailField
            End Get
            Set(ByVal value As Decimal)
                Me.registeredMailField = value
            End Set
        End Property

        Public Property RestrictedDelivery() As Decimal
            Get
                Return Me.restrictedDeliveryField
            End Get
            Set(ByVal value As Decimal)
                Me.restrictedDeliveryField = value
            End Set
        End Property

        Public Property ReturnReceipt() As Decimal
            Get
                Return Me.returnReceiptField
            End Get
            Set(ByVal value As Decimal)
                Me.returnReceiptField = value
            End Set
        End Property

        Public Property ReturnReceiptForMerchandise() As Decimal
            Get
                Return Me.returnReceiptForMerchandiseField
            End Get
            Set(ByVal value As Decimal)
                Me.returnReceiptForMerchandiseField = value
            End Set
        End Property

        Public Property SignatureConfirmation() As Decimal
            Get
                Return Me.signatureConfirmationField
            End Get
            Set(ByVal value As Decimal)
                Me.signatureConfirmationField = value
            End Set
        End Property

        Public Property SpecialHandling() As Decimal
            Get
                Return Me.specialHandlingField
            End Get
            Set(ByVal value As Decimal)
                Me.specialHandlingField = value
            End Set
        End Property

        Public Property MerchandiseReturn() As Decimal
            Get
                Return Me.merchandiseReturnField
            End Get
            Set(ByVal value As Decimal)
                Me.merchandiseReturnField = value
            End Set
        End Property

        Public Property OpenAndDistribute() As Decimal
            Get
                Return Me.openAndDistributeField
            End Get
            Set(ByVal value As Decimal)
                Me.openAndDistributeField = value
            End Set
        End Property

        Public Property AdultSignature() As Decimal
            Get
                Return Me.adultSignatureField
            End Get
            Set(ByVal value As Decimal)
                Me.adultSignatureField = value
            End Set
        End Property

        Public Property AdultSignatureRestrictedDelivery() As Decimal
            Get
                Return Me.adultSignatureRestrictedDeliveryField
            End Get
            Set(ByVal value As Decimal)
                Me.adultSignatureRestrictedDeliveryField = value
            End Set
        End Property

        Public Property LiveAnimalSurcharge() As Decimal
            Get
                Return Me.liveAnimalSurchargeField
            End Get
            Set(ByVal value As Decimal)
                Me.liveAnimalSurchargeField = value
            End Set
        End Property

        Public Property FragileHandling() As Decimal
            Get
                Return Me.fragileHandlingField
            End Get
            Set(ByVal value As Decimal)
                Me.fragileHandlingField = value
            End Set
        End Property

        Public Property AMDelivery() As Decimal
            Get
                Return Me.aMDeliveryField
            End Get
            Set(ByVal value As Decimal)
                Me.aMDeliveryField = value
            End Set
        End Property

        ''' <summary>
        ''' Nested object that is Nothing when the reply has no GroupedExtraServices element. It is
        ''' read separately from the individual fee properties, which it does not change.
        ''' </summary>
        Public Property GroupedExtraServices() As GroupedExtraServices
            Get
                Return Me.groupedExtraServicesField
            End Get
            Set(ByVal value As GroupedExtraServices)
                Me.groupedExtraServicesField = value
            End Set
        End Property

        ''' <summary>
        ''' Read from an attribute on the Fees element and stored as received. It is not recomputed
        ''' from the nineteen fee properties, so editing a fee leaves this total unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property TotalAmount() As Decimal
            Get
                Return Me.totalAmountField
            End Get
            Set(ByVal value As Decimal)
                Me.totalAmountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A grouped fee: FeeAmount is a Decimal child element, and Services is a single string
    ''' attribute. The text of Services is not split or checked here, so any list inside it stays
    ''' one string.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")> _
    Public Class GroupedExtraServices

        Private feeAmountField As Decimal
        Private servicesField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property FeeAmount() As Decimal
            Get
                Return Me.feeAmountField
            End Get
            Set(ByVal value As Decimal)
                Me.feeAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Services() As String
            Get
                Return Me.servicesField
            End Get
            Set(ByVal value As String)
                Me.servicesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a pass-phrase change request. It carries the usual status, error and request echo
    ''' fields plus a Token string, which is stored exactly as received.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")> _
    Public Class ChangePassPhraseRequestResponse

        Private statusField As Integer
        Private errorMessageField As String
        Private requesterIDField As String
        Private requestIDField As String
        Private tokenField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set(ByVal value As String)
                Me.requesterIDField = value
            End Set
        End Property

        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(ByVal value As String)
                Me.requestIDField = value
            End Set
        End Property

        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set(ByVal value As String)
                Me.tokenField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")> _
    Public Class UpdatePaymentInfoResponse

        Private statusField As Integer
        Private errorMessageField As String
        Private requesterIDField As String
        Private requestIDField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set(ByVal value As String)
                Me.requesterIDField = value
            End Set
        End Property

        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(ByVal value As String)
                Me.requestIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a feature opt-in request. Success and Status are independent members, and nothing
    ''' here ties one to the other, so Success False together with Status 0 is representable and
    ''' callers must decide which one to trust.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")> _
    Public Class SetAccountFeatureOptInResult

        Private statusField As Integer
        Private errorMessageField As String
        Private successField As Boolean
        Private messageField As String
        Private termsAndConditionsLinkField As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set(ByVal value As Integer)
                Me.statusField = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set(ByVal value As String)
                Me.errorMessageField = value
            End Set
        End Property

        Public Property Success() As Boolean
            Get
                Return Me.successField
            End Get
            Set(ByVal value As Boolean)
                Me.successField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set(ByVal value As String)
                Me.messageField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain text that is not parsed or checked as a link. Nothing is stored when the element
        ''' is missing.
        ''' </summary>
        Public Property TermsAndConditionsLink() As String
            Get
                Return Me.termsAndConditionsLinkField
            End Get
            Set(ByVal value As String)
                Me.termsAndConditionsLinkField = value
            End Set
        End Property
    End Class

End Namespace
