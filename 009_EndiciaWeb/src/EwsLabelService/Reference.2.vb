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
    ''' Reply to a label number request. Each public property maps by name to a child element in the
    ''' service's XML namespace. If a property is renamed, the reader ignores its element and leaves
    ''' the default (Nothing, 0 or False) without raising an error. Edits to this file are
    ''' overwritten whenever the web reference is updated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelNumberResponse
        
        ''' <summary>
        ''' SerializableAttribute makes these private field names part of any binary-serialized
        ''' copy, so renaming a field breaks stored copies. When this class is written as XML,
        ''' properties come out in declaration order, so reordering them changes the element order.
        ''' </summary>
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private labelNumberField As String
        
        Private labelNumberTypeField As String
        
        Private labelNumberSourceField As String
        
        Private rDCField As String
        
        Private serverNameField As String
        
        Private serverDateTimeField As String
        
        Private barcodeNumberField As String
        
        Private bannerField As String
        
        Private mailerIDField As String
        
        Private displayLabelNumberField As String
        
        Private picIdField As Long
        
        Private sDRValueField As Decimal
        
        Private deliveryTimeDaysField As Integer
        
        ''' <summary>
        ''' Integer has no empty state: a missing Status element leaves 0, the same as an explicit
        ''' 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is raw text and is never parsed as a date. String order need not match time order,
        ''' so parse it before comparing or sorting.
        ''' </summary>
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
        
        ''' <summary>
        ''' Long holds values above 2147483647; an Integer member would fail the read for such
        ''' values.
        ''' </summary>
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
    ''' One priced extra service inside GetExtraServiceRateResponse. Rate is a Decimal read with
    ''' invariant rules. A missing Rate element leaves 0.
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
    ''' RequesterID and RequestID are plain text taken from the reply. Nothing here checks them
    ''' against the request that was sent.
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
        ''' Each ExtraServiceRate arrives as its own ExtraService element directly under the
        ''' response, with no wrapper. The reader matches the name given in this attribute, not the
        ''' property name. Treat Nothing and an empty array alike as meaning no rates came back.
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
    ''' Pairs a mail service name with its Decimal rate. A missing Rate element leaves 0, the same
    ''' as an explicit 0.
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
    ''' CommitmentTime is text and is not parsed. The Location array may be Nothing when no Location
    ''' element is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class Commitment
        
        Private commitmentNameField As String
        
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
        ''' This uses the same flat layout as ExtraService: repeated Location elements sit directly
        ''' inside Commitment. Treat Nothing and an empty array alike.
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
    ''' Every member is text, CutOff included, so no time or number parsing happens on read. Any
    ''' member may be Nothing when its element is absent.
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
        
        ''' <summary>
        ''' This is kept as text so leading zeros survive: "01234" stays "01234", where an Integer
        ''' would hold 1234.
        ''' </summary>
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
    ''' A missing DdpRate element leaves 0, so a zero rate and an absent one cannot be told apart
    ''' from DdpRate alone.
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
    ''' This reply carries no field naming the voided label. Only Status, ErrorMessage and the two
    ''' request identifiers come back.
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
    ''' Members here are declared in alphabetical order. Because written XML follows declaration
    ''' order, reordering them changes the output.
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
    ''' Appears inside LabelRequestResponse. DeviceId is text, while AccountId and CustomerEndUserId
    ''' are numbers with different ranges.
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
        
        ''' <summary>
        ''' Long here, while CustomerEndUserId below is an Integer and fails the read above
        ''' 2147483647.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ImageData
        
        Private partNumberField As Integer
        
        Private valueField As String
        
        ''' <summary>
        ''' This is read from an attribute on the Image element, not from a child element. A number
        ''' outside the Integer range makes the whole response fail to read.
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
        ''' XmlText maps the element's character content. For example, &lt;Image
        ''' PartNumber="1"&gt;abc&lt;/Image&gt; gives PartNumber 1 and Value "abc". A class can hold
        ''' at most one XmlText member, so adding a second one makes building the serializer fail.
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
    ''' The same type is used for both Label and CustomsForm in LabelRequestResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ImageSet
        
        Private imageField() As ImageData
        
        Private nameField As String
        
        ''' <summary>
        ''' Parts arrive as repeated Image elements with no wrapper. Each part keeps its own
        ''' PartNumber, so anything joining a multi-part image has that number to go by.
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
        
        ''' <summary>
        ''' Name is an attribute on the Label or CustomsForm element that holds the parts, not a
        ''' child element.
        ''' </summary>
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
    ''' Reply to a label request. Image content can come as Base64LabelImage text or as the Label
    ''' and CustomsForm image sets. These are separate members, and nothing here fills one from the
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelRequestResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private base64LabelImageField As String
        
        Private labelField As ImageSet
        
        Private customsFormField As ImageSet
        
        Private pICField As String
        
        Private customsNumberField As String
        
        Private trackingNumberField As String
        
        Private finalPostageField As Decimal
        
        Private transactionIDField As Integer
        
        Private transactionDateTimeField As String
        
        Private postmarkDateField As String
        
        Private postageBalanceField As Decimal
        
        Private referenceIDField As String
        
        Private costCenterField As Integer
        
        Private hfpFacilityIDField As String
        
        Private hfpFacilityNameField As String
        
        Private hfpFacilityAddress1Field As String
        
        Private hfpFacilityCityField As String
        
        Private hfpFacilityStateField As String
        
        Private hfpFacilityPostalCodeField As String
        
        Private hfpFacilityZIP4Field As String
        
        Private postagePriceField As PostagePrice
        
        Private requesterIDField As String
        
        Private referenceID2Field As String
        
        Private referenceID3Field As String
        
        Private referenceID4Field As String
        
        Private costCenterAlphaNumericField As String
        
        Private indiciumField As String
        
        Private barcodeDisplayField As String
        
        Private barcodeNumberField As String
        
        Private bannerField As String
        
        Private rDCField As String
        
        Private routingNumberField As String
        
        Private deliveryTimeDaysField As String
        
        Private dHLInboundSortCodeField As String
        
        Private dHLOutboundSortCodeField As String
        
        Private dHLDestMailTerminalField As String
        
        Private dHLMailTypeField As String
        
        Private dHLITVersionField As String
        
        Private dHLServiceLevelField As String
        
        Private priorityMailExpressCommitmentsField() As Commitment
        
        Private sequenceNumberField As String
        
        Private resellerInformationField As ResellerInformation
        
        Private estimatedDeliveryDateField As String
        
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
        
        ''' <summary>
        ''' This is held as text. Convert.FromBase64String throws FormatException on malformed text
        ''' and ArgumentNullException on Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' The reader parses decimals with invariant rules, so "12.50" becomes 12.50 whatever the
        ''' machine's culture. Decimal keeps cents exact where Double would not.
        ''' </summary>
        Public Property FinalPostage() As Decimal
            Get
                Return Me.finalPostageField
            End Get
            Set
                Me.finalPostageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A transaction number above 2147483647 makes the whole response fail to read, not just
        ''' this member.
        ''' </summary>
        Public Property TransactionID() As Integer
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is raw text like PostmarkDate and EstimatedDeliveryDate; none of them is parsed on
        ''' read.
        ''' </summary>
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
        
        ''' <summary>
        ''' A missing PostageBalance element also leaves 0, so a zero balance and an absent one look
        ''' the same here.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is the numeric form. The text form arrives separately in CostCenterAlphaNumeric,
        ''' and the two are read independently.
        ''' </summary>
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
        
        ''' <summary>
        ''' The ZIP+4 part is read separately from HfpFacilityPostalCode. Nothing here joins the two
        ''' or checks that they agree.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is text here, while LabelNumberResponse.DeliveryTimeDays is an Integer. Under
        ''' Option Strict Off, assigning it to an Integer compiles. At run time, empty or
        ''' non-numeric text then throws InvalidCastException, and Nothing silently becomes 0.
        ''' Integer.TryParse tells these cases apart.
        ''' </summary>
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
        
        ''' <summary>
        ''' This array has no XML attribute, so it is read as a wrapper element named
        ''' PriorityMailExpressCommitments. Its children must be named after the element type,
        ''' Commitment. Renaming the Commitment class changes that expected child name, and no
        ''' commitments are read after that.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is text here, while LabelNumberResponse.SDRValue is a Decimal. Convert it with the
        ''' invariant culture before any arithmetic. Under a culture that uses a comma as the
        ''' decimal separator, "1.50" parses as 150.
        ''' </summary>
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
    ''' IsEligible and IsActive are independent flags; nothing here ties one to the other. Either
    ''' one is False when its element is absent.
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
        
        ''' <summary>
        ''' XML booleans accept only true, false, 1 and 0, with surrounding spaces allowed. Text
        ''' such as True makes the read throw.
        ''' </summary>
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
    ''' Status here is text, unlike the Integer Status of the reply classes. The numeric result is
    ''' carried in ReturnCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class AccountStatus
        
        Private statusField As String
        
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
        ''' With IsNullable, the service can send an element marked xsi:nil. Both that and a missing
        ''' element leave ReturnCode as Nothing, so test HasValue before reading Value. When this
        ''' class is written, Nothing produces an element marked xsi:nil rather than leaving the
        ''' element out.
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
    ''' Domestic and international contract IDs are read separately as text. Either may be Nothing
    ''' on its own.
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
    ''' The three members are read independently, and any of them may be Nothing when its element is
    ''' absent.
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
    ''' InternationalConsolidator and the service list are read separately. A True flag does not
    ''' guarantee a non-empty list, so check both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ConsolidatorServiceDetailResponse
        
        Private internationalConsolidatorField As Boolean
        
        Private enabledInternationalConsolidatorServicesField() As InternationalConsolidatorServiceDetailResponse
        
        ''' <summary>
        ''' Same boolean rules as Feature.IsEligible. A missing element leaves False.
        ''' </summary>
        Public Property InternationalConsolidator() As Boolean
            Get
                Return Me.internationalConsolidatorField
            End Get
            Set
                Me.internationalConsolidatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The list is wrapped: one EnabledInternationalConsolidatorServices element holds one
        ''' EnabledInternationalConsolidatorService element per entry. Without this XmlArrayItem
        ''' name, the reader expects items named after the element type instead. Entries under the
        ''' old name are then skipped without any error.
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
    ''' This type has no element content, only the Discount attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class DiscountRates
        
        Private discountField As MailDiscount
        
        ''' <summary>
        ''' Discount is written and read as an XML attribute, so MailDiscount must stay a type that
        ''' can become attribute text. A complex type here makes building the serializer fail.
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

End Namespace
