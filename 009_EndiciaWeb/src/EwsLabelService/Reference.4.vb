Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EwsLabelService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Partial Public Class SpecialServices
        
        ''' <summary>
        ''' Every member of this class is an XML attribute rather than a child element, so the whole
        ''' class serializes as one element such as &lt;SpecialServices DeliveryConfirmation="..."
        ''' COD="..."/&gt;. Each value is a free string, so no check happens before sending, and a
        ''' member left as Nothing leaves its attribute out.
        ''' </summary>
        Private deliveryConfirmationField As String
        
        Private mailClassOnlyField As String
        
        Private certifiedMailField As String
        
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
        
        Private aMDeliveryField As String
        
        ''' <summary>
        ''' The attribute name is taken from the property name, so renaming this property, or any
        ''' property below, changes what the service receives. The namespace in the class attributes
        ''' also has to stay as it is for the same reason.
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
        ''' These Doubles have no Specified flags, so Length, Width and Height are always written,
        ''' as 0 when never set. They are formatted with the invariant culture, so 10.5 is sent as
        ''' "10.5" regardless of locale.
        ''' </summary>
        Private lengthField As Double
        
        Private widthField As Double
        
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
        ''' This type is embedded in most requests below. The four strings are written as child
        ''' elements in declaration order: AccountID, PassPhrase, Token, TokenTimeStamp. A member
        ''' left as Nothing is omitted. TokenTimeStamp is a plain string, so no date format is
        ''' applied or checked here.
        ''' </summary>
        Private accountIDField As String
        
        Private passPhraseField As String
        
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
        ''' The elements are written in member order: RequesterID, RequestID, CertifiedIntermediary,
        ''' then the three arrays. A Nothing CertifiedIntermediary omits that element.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' Setting PicNumbers to {"A","B"} serializes as
        ''' &lt;PicNumbers&gt;&lt;PicNumber&gt;A&lt;/PicNumber&gt;&lt;PicNumber&gt;B&lt;/PicNumber&gt;&lt;/PicNumbers&gt;.
        ''' A Nothing array omits the wrapper element, while an empty array writes an empty
        ''' &lt;PicNumbers/&gt;.
        ''' </summary>
        Private picNumbersField() As String
        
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
        
        <System.Xml.Serialization.XmlArrayItemAttribute("PicNumber")>  _
        Public Property PicNumbers() As String()
            Get
                ' The getter returns the stored array itself, so changes made to it after
                ' assignment appear in the next serialization.
                Return Me.picNumbersField
            End Get
            Set
                Me.picNumbersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items are Longs here, so a value such as 123 is written as
        ''' &lt;TransactionId&gt;123&lt;/TransactionId&gt;. IsNullable:=false changes nothing for
        ''' these items, since a Long element can never be Nothing.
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
        ''' Integer items are written the same way, as &lt;PieceNumber&gt; children of a
        ''' &lt;PieceNumbers&gt; wrapper.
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
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' The SCAN parameters are written as one child element, omitted when Nothing.
        ''' </summary>
        Private getSCANRequestParametersField As GetSCANParameters
        
        Private picNumbersField() As String
        
        ''' <summary>
        ''' TransactionIds and PieceNumbers are strings here, unlike the Long and Integer arrays in
        ''' RefundRequest. No numeric check happens before sending; the text is written as given.
        ''' </summary>
        Private transactionIdsField() As String
        
        Private pieceNumbersField() As String
        
        Private manifestTypeField As ManifestType
        
        ''' <summary>
        ''' This flag decides whether ManifestType is written at all. XmlSerializer pairs a Boolean
        ''' named &lt;Member&gt;Specified with that member, so while this is False the ManifestType
        ''' element is left out whatever value it holds. Setting ManifestType alone does not set
        ''' this flag.
        ''' </summary>
        Private manifestTypeFieldSpecified As Boolean
        
        Private numberOfContainerLabelsField As Integer
        
        ''' <summary>
        ''' This flag works the same way for NumberOfContainerLabels. While it is False the element
        ''' is omitted even when the count is nonzero. Once it is True, a count of 0 is sent as 0.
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
        ''' The item element is named PicNumber here, as in RefundRequest, but not in
        ''' GetTransactionsListingRequest.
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
        ''' XmlIgnore keeps the flag itself out of the XML, so it only gates the ManifestType
        ''' element. The name must stay exactly ManifestTypeSpecified. Otherwise the pairing is lost
        ''' and ManifestType is always written, defaulting to the enum's 0 value.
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
        
        Public Property NumberOfContainerLabels() As Integer
            Get
                Return Me.numberOfContainerLabelsField
            End Get
            Set
                Me.numberOfContainerLabelsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer ignores this flag in the output. Renaming it breaks the pairing with
        ''' NumberOfContainerLabels.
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
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' UseAddressOnFile and PhysicalPickupAddress are each written whenever they are set, and
        ''' each is omitted when Nothing.
        ''' </summary>
        Private useAddressOnFileField As String
        
        Private physicalPickupAddressField As PhysicalPickupAddress
        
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
        ''' Test is written as an attribute of the request element and omitted when Nothing.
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
        ''' This type is reused by the pickup requests and by UserSignUpRequest's PhysicalAddress
        ''' and MailingAddress. The outer element name comes from the referencing property, so the
        ''' same children appear under different tags.
        ''' </summary>
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private companyNameField As String
        
        Private suiteOrAptField As String
        
        Private addressField As String
        
        Private cityField As String
        
        Private stateField As String
        
        ''' <summary>
        ''' Zip5 and Zip4 are strings, so "01234" stays "01234", where an Integer would lose the
        ''' leading zero.
        ''' </summary>
        Private zip5Field As String
        
        Private zip4Field As String
        
        Private phoneField As String
        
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
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        ''' <summary>
        ''' This request carries the same header and address members as the other pickup requests,
        ''' but no counts and no Test attribute.
        ''' </summary>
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
        ''' The XmlInclude on this class lets the serializer accept a PackagePickupChangeRequest
        ''' wherever a PackagePickupRequest is declared, and it writes that instance with an
        ''' xsi:type attribute. Without the XmlInclude, serializing such an instance throws
        ''' InvalidOperationException.
        ''' </summary>
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        Private useAddressOnFileField As String
        
        Private physicalPickupAddressField As PhysicalPickupAddress
        
        ''' <summary>
        ''' The counts are Integers with no Specified flags, so all six are always written. For
        ''' example, a pickup with only priority mail still sends ExpressMailCount 0,
        ''' FirstClassPackageCount 0 and so on.
        ''' </summary>
        Private expressMailCountField As Integer
        
        Private priorityMailCountField As Integer
        
        Private firstClassPackageCountField As Integer
        
        Private returnsCountField As Integer
        
        Private internationalCountField As Integer
        
        Private otherPackagesCountField As Integer
        
        ''' <summary>
        ''' This value is always written, as 0 when never set. It is formatted with the invariant
        ''' culture, so 2.5 goes out as "2.5" on any machine locale.
        ''' </summary>
        Private estimatedWeightLbField As Double
        
        Private packageLocationField As String
        
        Private specialInstructionsField As String
        
        Private costCenterField As String
        
        ''' <summary>
        ''' Test is held as a string and is written as an attribute, not as an element among those
        ''' above.
        ''' </summary>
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
        ''' Test is an attribute on the request element, not a child element. Leaving it as Nothing
        ''' omits the attribute.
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
        ''' This is the only member added over PackagePickupRequest. Derived members are written
        ''' after every inherited element, so ConfirmationNumber follows CostCenter in the output.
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
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private certifiedIntermediaryField As CertifiedIntermediary
        
        Private requestOptionsField As TransactionListingsRequestOptions
        
        Private picNumbersField() As String
        
        Private pieceIDsField() As String
        
        Private transactionIDsField() As String
        
        Private costCentersField() As String
        
        ''' <summary>
        ''' IncludeTracking, IncludeFromAddress and IncludeAdjustmentDetails are strings rather than
        ''' Booleans. They are sent as given and omitted when Nothing.
        ''' </summary>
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
        ''' The item element here is PIC, not PicNumber as in RefundRequest and SCANRequest. For
        ''' example, {"A"} becomes &lt;PicNumbers&gt;&lt;PIC&gt;A&lt;/PIC&gt;&lt;/PicNumbers&gt;, so
        ''' the same values copied between request types come out under different tags.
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
        
        <System.Xml.Serialization.XmlArrayItemAttribute("PieceID")>  _
        Public Property PieceIDs() As String()
            Get
                Return Me.pieceIDsField
            End Get
            Set
                Me.pieceIDsField = value
            End Set
        End Property
        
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
        ''' The wrapper element is CostCenters and each item is CostCenterID.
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
        ''' Both numbers are strings, so leading zeros are kept exactly as set.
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
        ''' CreditCardType and CreditCardMonth are enums with no Specified flags, so both are always
        ''' written, using the enum member name. An unset field sends the value 0. A value that is
        ''' not a defined member, including a 0 that no member has, makes serialization throw
        ''' InvalidOperationException.
        ''' </summary>
        Private creditCardNumberField As String
        
        Private creditCardTypeField As CreditCardType
        
        Private creditCardMonthField As CreditCardMonth
        
        ''' <summary>
        ''' This Integer is always written, so an unset year goes out as 0.
        ''' </summary>
        Private creditCardYearField As Integer
        
        Private creditCardAddressField As String
        
        Private creditCardCityField As String
        
        Private creditCardStateField As String
        
        Private creditCardZip5Field As String
        
        ''' <summary>
        ''' Card number, CVV and postal code are strings, so leading zeros are kept exactly as set.
        ''' An Integer would drop them. All of these values go into the request XML exactly as
        ''' assigned.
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
        ''' The four strings are written as child elements in declaration order. A member left as
        ''' Nothing is omitted.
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
        
        Private partnerIDField As String
        
        Private originatingIpAddressField As String
        
        ''' <summary>
        ''' Each contract is written as a &lt;ContractId&gt; item inside a &lt;Contracts&gt;
        ''' wrapper. A Nothing array omits the wrapper.
        ''' </summary>
        Private contractsField() As String
        
        Private accountCredentialsField As AccountCredentials
        
        ''' <summary>
        ''' CreditCard and CheckingAccount are separate elements. Either one left as Nothing is
        ''' omitted, and both are written if both are set.
        ''' </summary>
        Private creditCardField As CreditCard
        
        Private checkingAccountField As CheckingAccount
        
        ''' <summary>
        ''' PhysicalAddress and MailingAddress share the PhysicalPickupAddress type. They serialize
        ''' as &lt;PhysicalAddress&gt; and &lt;MailingAddress&gt; with the same child elements.
        ''' </summary>
        Private physicalAddressField As PhysicalPickupAddress
        
        Private mailingAddressField As PhysicalPickupAddress
        
        ''' <summary>
        ''' The Booleans have no Specified flags, so PaymentDetailsDeferred,
        ''' DedicatedResellerAccount and ICertify are always written as "true" or "false". An unset
        ''' one is sent as false.
        ''' </summary>
        Private paymentDetailsDeferredField As Boolean
        
        Private uSPSRepField As String
        
        Private dedicatedResellerAccountField As Boolean
        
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
        ''' TokenRequested is an attribute on the request element. Being a Boolean, it is always
        ''' present, so it reads TokenRequested="false" even when never set.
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
        ''' This request carries AccountID and PassPhrase directly instead of through
        ''' CertifiedIntermediary. StartDateTime and EndDateTime are strings, so their format is
        ''' sent exactly as given.
        ''' </summary>
        Private accountIDField As String
        
        Private passPhraseField As String
        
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
    
End Namespace
