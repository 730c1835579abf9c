Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' This type holds one package's barcodes, how they were entered, and the tracking data read
''' from them. The inventory, tendered, transfer-acceptance and delivered package details wrap
''' it. XmlTypeAttribute qualifies every element of these types with the one namespace shown.
''' DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PackageEventDetail
    
    ''' <summary>
    ''' Because the array uses XmlElementAttribute, each item becomes a sibling &lt;Barcodes&gt;
    ''' element with no wrapper around them. Nothing and an empty array both produce no elements
    ''' at all, so the receiver cannot tell them apart.
    ''' </summary>
    Private barcodesField() As Barcode
    
    Private barcodeEntryTypeField As BarcodeEntryType
    
    ''' <summary>
    ''' BarcodeEntryType is a value type and cannot be Nothing, so XmlSerializer relies on this
    ''' flag and writes the element only while the flag is True. Assigning BarcodeEntryType
    ''' without also setting the flag leaves it out of the request, and no error is raised. When
    ''' a reply is read, the serializer sets the flag True only if the element was present.
    ''' </summary>
    Private barcodeEntryTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Nothing BarcodeData omits the element, leaving only the raw barcodes.
    ''' </summary>
    Private barcodeDataField As PackageEventBarcodeData
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Barcodes")>  _
    Public Property Barcodes() As Barcode()
        Get
            ' The getter returns the stored array itself, so a caller's edits to its items
            ' change this object.
            Return Me.barcodesField
        End Get
        Set
            Me.barcodesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BarcodeEntryType() As BarcodeEntryType
        Get
            Return Me.barcodeEntryTypeField
        End Get
        Set
            Me.barcodeEntryTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BarcodeEntryTypeSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. It only controls whether
            ' BarcodeEntryType is written.
            Return Me.barcodeEntryTypeFieldSpecified
        End Get
        Set
            Me.barcodeEntryTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BarcodeData() As PackageEventBarcodeData
        Get
            Return Me.barcodeDataField
        End Get
        Set
            Me.barcodeDataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class Barcode
    
    Private symbologyField As BarcodeSymbologyType
    
    ''' <summary>
    ''' Symbology and Format are each written only while their own Specified flag is True. A
    ''' Barcode with neither flag set sends only its value parts.
    ''' </summary>
    Private symbologyFieldSpecified As Boolean
    
    Private formatField As BarcodeFormatType
    
    Private formatFieldSpecified As Boolean
    
    Private binaryBarcodeField As BinaryBarcode
    
    ''' <summary>
    ''' A Nothing BinaryBarcode or StringBarcode is left out of the XML. Setting one and leaving
    ''' the other Nothing therefore sends only the one that was set.
    ''' </summary>
    Private stringBarcodeField As StringBarcode
    
    '''<remarks/>
    Public Property Symbology() As BarcodeSymbologyType
        Get
            Return Me.symbologyField
        End Get
        Set
            Me.symbologyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SymbologySpecified() As Boolean
        Get
            Return Me.symbologyFieldSpecified
        End Get
        Set
            Me.symbologyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Format() As BarcodeFormatType
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FormatSpecified() As Boolean
        Get
            Return Me.formatFieldSpecified
        End Get
        Set
            Me.formatFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BinaryBarcode() As BinaryBarcode
        Get
            Return Me.binaryBarcodeField
        End Get
        Set
            Me.binaryBarcodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StringBarcode() As StringBarcode
        Get
            Return Me.stringBarcodeField
        End Get
        Set
            Me.stringBarcodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class BinaryBarcode
    
    Private typeField As BinaryBarcodeType
    
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Value is sent as base64 text, which turns every 3 bytes into 4 characters: 300 bytes
    ''' become 400 characters. Nothing leaves the element out.
    ''' </summary>
    Private valueField() As Byte
    
    '''<remarks/>
    Public Property Type() As BinaryBarcodeType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property Value() As Byte()
        Get
            Return Me.valueField
        End Get
        Set
            ' The setter keeps the caller's array reference, not a copy, so changing that
            ' array afterwards changes what gets serialized.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class StringBarcode
    
    Private typeField As StringBarcodeType
    
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing omits Value, while an empty string writes an empty &lt;Value/&gt; element.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    Public Property Type() As StringBarcodeType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PackageEventBarcodeData
    
    Private operatingCompanyField As OperatingCompanyType
    
    ''' <summary>
    ''' OperatingCompany is sent only while OperatingCompanySpecified is True.
    ''' </summary>
    Private operatingCompanyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Because TrackingNumber is a String, leading zeros and letters survive unchanged. Nothing
    ''' omits the element, while an empty string writes an empty element.
    ''' </summary>
    Private trackingNumberField As String
    
    '''<remarks/>
    Public Property OperatingCompany() As OperatingCompanyType
        Get
            Return Me.operatingCompanyField
        End Get
        Set
            Me.operatingCompanyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OperatingCompanySpecified() As Boolean
        Get
            Return Me.operatingCompanyFieldSpecified
        End Get
        Set
            Me.operatingCompanyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TrackingNumber() As String
        Get
            Return Me.trackingNumberField
        End Get
        Set
            Me.trackingNumberField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class TransferEvent
    
    Private acceptingOperatingCompanyField As OperatingCompanyType
    
    ''' <summary>
    ''' AcceptingOperatingCompany is sent only while its Specified flag is True, so a transfer
    ''' can go out without naming the accepting company.
    ''' </summary>
    Private acceptingOperatingCompanyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Packages are repeated &lt;Packages&gt; siblings placed directly inside the transfer
    ''' event with no wrapper. The Event arrays of the other requests are wrapped instead.
    ''' </summary>
    Private packagesField() As TransferEventPackageDetail
    
    '''<remarks/>
    Public Property AcceptingOperatingCompany() As OperatingCompanyType
        Get
            Return Me.acceptingOperatingCompanyField
        End Get
        Set
            Me.acceptingOperatingCompanyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AcceptingOperatingCompanySpecified() As Boolean
        Get
            Return Me.acceptingOperatingCompanyFieldSpecified
        End Get
        Set
            Me.acceptingOperatingCompanyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Packages")>  _
    Public Property Packages() As TransferEventPackageDetail()
        Get
            Return Me.packagesField
        End Get
        Set
            Me.packagesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTransferEventRequest
    
    ''' <summary>
    ''' Every publish request starts with the same four parts: authentication, client,
    ''' transaction and version. Options, capture detail and event data follow. Element names
    ''' come from the property names, so renaming a property renames its XML element unless an
    ''' attribute fixes the name.
    ''' </summary>
    Private webAuthenticationDetailField As WebAuthenticationDetail
    
    Private clientDetailField As ClientDetail
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    ''' <summary>
    ''' XmlArrayItemAttribute gives a wrapped list: a &lt;ProcessingOptions&gt; element holding
    ''' one &lt;Options&gt; element per item. Nothing leaves the wrapper out entirely, while an
    ''' empty array still writes an empty &lt;ProcessingOptions/&gt;. Duplicate options are
    ''' written as many times as they occur.
    ''' </summary>
    Private processingOptionsField() As PublishTransferEventProcessingOptionType
    
    Private eventCaptureDetailField As EventCaptureDetail
    
    ''' <summary>
    ''' Unlike the other publish requests, Event here holds a single TransferEvent, and its
    ''' packages sit one level down in TransferEvent.Packages. The brackets only escape the
    ''' keyword; the element name is Event.
    ''' </summary>
    Private eventField As TransferEvent
    
    '''<remarks/>
    Public Property WebAuthenticationDetail() As WebAuthenticationDetail
        Get
            Return Me.webAuthenticationDetailField
        End Get
        Set
            Me.webAuthenticationDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClientDetail() As ClientDetail
        Get
            Return Me.clientDetailField
        End Get
        Set
            Me.clientDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
    Public Property ProcessingOptions() As PublishTransferEventProcessingOptionType()
        Get
            Return Me.processingOptionsField
        End Get
        Set
            Me.processingOptionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventCaptureDetail() As EventCaptureDetail
        Get
            Return Me.eventCaptureDetailField
        End Get
        Set
            Me.eventCaptureDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Event]() As TransferEvent
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class ClientDetail
    
    ''' <summary>
    ''' String members that are Nothing are left out of the XML, while an empty string is still
    ''' sent as an empty element. The member types are String, so account and meter values keep
    ''' any leading zeros.
    ''' </summary>
    Private accountNumberField As String
    
    Private meterNumberField As String
    
    Private meterInstanceField As String
    
    Private integratorIdField As String
    
    Private regionField As ExpressRegionCode
    
    ''' <summary>
    ''' Region is sent only while RegionSpecified is True, and a Nothing Localization is
    ''' omitted.
    ''' </summary>
    Private regionFieldSpecified As Boolean
    
    Private localizationField As Localization
    
    '''<remarks/>
    Public Property AccountNumber() As String
        Get
            Return Me.accountNumberField
        End Get
        Set
            Me.accountNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeterNumber() As String
        Get
            Return Me.meterNumberField
        End Get
        Set
            Me.meterNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeterInstance() As String
        Get
            Return Me.meterInstanceField
        End Get
        Set
            Me.meterInstanceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IntegratorId() As String
        Get
            Return Me.integratorIdField
        End Get
        Set
            Me.integratorIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Region() As ExpressRegionCode
        Get
            Return Me.regionField
        End Get
        Set
            Me.regionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RegionSpecified() As Boolean
        Get
            Return Me.regionFieldSpecified
        End Get
        Set
            Me.regionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Localization() As Localization
        Get
            Return Me.localizationField
        End Get
        Set
            Me.localizationField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class EventCaptureDetail
    
    Private locationIdField As String
    
    Private locationTypeField As FedExLocationType
    
    ''' <summary>
    ''' LocationType is written only while LocationTypeSpecified is True. LocationId is a
    ''' separate string and is sent whenever it is not Nothing.
    ''' </summary>
    Private locationTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Nothing Agent omits the whole agent element. The agent's Type carries its own
    ''' Specified flag.
    ''' </summary>
    Private agentField As EventCapturingAgent
    
    ''' <summary>
    ''' DeviceId is sent as given and left out when Nothing.
    ''' </summary>
    Private deviceIdField As String
    
    ''' <summary>
    ''' Timestamp is written as xs:dateTime, and only while TimestampSpecified is True. The Kind
    ''' of the Date decides the zone part. Utc values end in Z, Local values carry the machine's
    ''' offset, and Unspecified values carry no zone, so an Unspecified 14:30 does not say which
    ''' clock it was read from.
    ''' </summary>
    Private timestampField As Date
    
    Private timestampFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property LocationId() As String
        Get
            Return Me.locationIdField
        End Get
        Set
            Me.locationIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocationType() As FedExLocationType
        Get
            Return Me.locationTypeField
        End Get
        Set
            Me.locationTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocationTypeSpecified() As Boolean
        Get
            Return Me.locationTypeFieldSpecified
        End Get
        Set
            Me.locationTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Agent() As EventCapturingAgent
        Get
            Return Me.agentField
        End Get
        Set
            Me.agentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeviceId() As String
        Get
            Return Me.deviceIdField
        End Get
        Set
            Me.deviceIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Timestamp() As Date
        Get
            Return Me.timestampField
        End Get
        Set
            Me.timestampField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimestampSpecified() As Boolean
        Get
            Return Me.timestampFieldSpecified
        End Get
        Set
            Me.timestampFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class EventCapturingAgent
    
    Private typeField As EventCapturingAgentType
    
    ''' <summary>
    ''' Type is sent only while TypeSpecified is True, so an agent can be identified by Id
    ''' alone.
    ''' </summary>
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Nothing Id omits the element, while an empty string sends an empty one.
    ''' </summary>
    Private idField As String
    
    '''<remarks/>
    Public Property Type() As EventCapturingAgentType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishInventoryEventReply
    
    ''' <summary>
    ''' HighestSeverity has no Specified flag. A reply that lacks the element therefore leaves
    ''' it at the enum's zero value instead of marking it absent. Notifications and Results are
    ''' unwrapped repeated elements, and both are Nothing on a new instance because nothing here
    ''' initialises them.
    ''' </summary>
    Private highestSeverityField As NotificationSeverityType
    
    Private notificationsField() As Notification
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private resultsField() As PackageEventResult
    
    '''<remarks/>
    Public Property HighestSeverity() As NotificationSeverityType
        Get
            Return Me.highestSeverityField
        End Get
        Set
            Me.highestSeverityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
    Public Property Notifications() As Notification()
        Get
            Return Me.notificationsField
        End Get
        Set
            Me.notificationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Results")>  _
    Public Property Results() As PackageEventResult()
        Get
            Return Me.resultsField
        End Get
        Set
            Me.resultsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class InventoryEventPackageDetail
    
    ''' <summary>
    ''' This type only nests a PackageEventDetail inside each &lt;Packages&gt; element of an
    ''' inventory request. With a Nothing PackageEventDetail, an empty &lt;Packages/&gt; is
    ''' still sent.
    ''' </summary>
    Private packageEventDetailField As PackageEventDetail
    
    '''<remarks/>
    Public Property PackageEventDetail() As PackageEventDetail
        Get
            Return Me.packageEventDetailField
        End Get
        Set
            Me.packageEventDetailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishInventoryEventRequest
    
    ''' <summary>
    ''' Unlike the tendered, transfer and transfer-acceptance requests, the inventory request
    ''' has no ProcessingOptions.
    ''' </summary>
    Private webAuthenticationDetailField As WebAuthenticationDetail
    
    Private clientDetailField As ClientDetail
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private eventCaptureDetailField As EventCaptureDetail
    
    ''' <summary>
    ''' The brackets on [Event] are needed only because Event is a Visual Basic keyword; the
    ''' element is still &lt;Event&gt;, holding one &lt;Packages&gt; element per item.
    ''' IsNullable:=false means a Nothing entry is skipped rather than sent as a nil element.
    ''' For example, an array of three with the middle entry Nothing yields two &lt;Packages&gt;
    ''' elements.
    ''' </summary>
    Private eventField() As InventoryEventPackageDetail
    
    '''<remarks/>
    Public Property WebAuthenticationDetail() As WebAuthenticationDetail
        Get
            Return Me.webAuthenticationDetailField
        End Get
        Set
            Me.webAuthenticationDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClientDetail() As ClientDetail
        Get
            Return Me.clientDetailField
        End Get
        Set
            Me.clientDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventCaptureDetail() As EventCaptureDetail
        Get
            Return Me.eventCaptureDetailField
        End Get
        Set
            Me.eventCaptureDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Packages", IsNullable:=false)>  _
    Public Property [Event]() As InventoryEventPackageDetail()
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTenderedPackageEventReply
    
    ''' <summary>
    ''' This reply has the same shape as PublishInventoryEventReply, with the same
    ''' absent-severity and Nothing-array behaviour.
    ''' </summary>
    Private highestSeverityField As NotificationSeverityType
    
    Private notificationsField() As Notification
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private resultsField() As PackageEventResult
    
    '''<remarks/>
    Public Property HighestSeverity() As NotificationSeverityType
        Get
            Return Me.highestSeverityField
        End Get
        Set
            Me.highestSeverityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
    Public Property Notifications() As Notification()
        Get
            Return Me.notificationsField
        End Get
        Set
            Me.notificationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Results")>  _
    Public Property Results() As PackageEventResult()
        Get
            Return Me.resultsField
        End Get
        Set
            Me.resultsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class TenderedPackageEventPackageDetail
    
    Private packageEventDetailField As PackageEventDetail
    
    ''' <summary>
    ''' AdditionalHandlings uses XmlElementAttribute, so handlings appear as repeated
    ''' &lt;AdditionalHandlings&gt; siblings with no wrapper. This differs from
    ''' ProcessingOptions in the tendered request, which is wrapped.
    ''' </summary>
    Private additionalHandlingsField() As BarcodeHandlingType
    
    '''<remarks/>
    Public Property PackageEventDetail() As PackageEventDetail
        Get
            Return Me.packageEventDetailField
        End Get
        Set
            Me.packageEventDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AdditionalHandlings")>  _
    Public Property AdditionalHandlings() As BarcodeHandlingType()
        Get
            Return Me.additionalHandlingsField
        End Get
        Set
            Me.additionalHandlingsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTenderedPackageEventRequest
    
    Private webAuthenticationDetailField As WebAuthenticationDetail
    
    Private clientDetailField As ClientDetail
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    ''' <summary>
    ''' Tendered options use the wrapped form: &lt;ProcessingOptions&gt; holding one
    ''' &lt;Options&gt; per item, and Nothing drops the wrapper.
    ''' </summary>
    Private processingOptionsField() As PublishTenderedPackageEventProcessingOptionType
    
    Private eventCaptureDetailField As EventCaptureDetail
    
    ''' <summary>
    ''' As with the inventory request, items are &lt;Packages&gt; inside an &lt;Event&gt;
    ''' wrapper, and Nothing entries are skipped.
    ''' </summary>
    Private eventField() As TenderedPackageEventPackageDetail
    
    '''<remarks/>
    Public Property WebAuthenticationDetail() As WebAuthenticationDetail
        Get
            Return Me.webAuthenticationDetailField
        End Get
        Set
            Me.webAuthenticationDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClientDetail() As ClientDetail
        Get
            Return Me.clientDetailField
        End Get
        Set
            Me.clientDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
    Public Property ProcessingOptions() As PublishTenderedPackageEventProcessingOptionType()
        Get
            Return Me.processingOptionsField
        End Get
        Set
            Me.processingOptionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventCaptureDetail() As EventCaptureDetail
        Get
            Return Me.eventCaptureDetailField
        End Get
        Set
            Me.eventCaptureDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Packages", IsNullable:=false)>  _
    Public Property [Event]() As TenderedPackageEventPackageDetail()
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTransferAcceptanceEventReply
    
    ''' <summary>
    ''' This reply has the same shape as the other publish replies. A missing HighestSeverity
    ''' reads back as the enum's zero value.
    ''' </summary>
    Private highestSeverityField As NotificationSeverityType
    
    Private notificationsField() As Notification
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private resultsField() As PackageEventResult
    
    '''<remarks/>
    Public Property HighestSeverity() As NotificationSeverityType
        Get
            Return Me.highestSeverityField
        End Get
        Set
            Me.highestSeverityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
    Public Property Notifications() As Notification()
        Get
            Return Me.notificationsField
        End Get
        Set
            Me.notificationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Results")>  _
    Public Property Results() As PackageEventResult()
        Get
            Return Me.resultsField
        End Get
        Set
            Me.resultsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class TransferAcceptanceEventPackageDetail
    
    ''' <summary>
    ''' Like InventoryEventPackageDetail, this type carries only a PackageEventDetail.
    ''' </summary>
    Private packageEventDetailField As PackageEventDetail
    
    '''<remarks/>
    Public Property PackageEventDetail() As PackageEventDetail
        Get
            Return Me.packageEventDetailField
        End Get
        Set
            Me.packageEventDetailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishTransferAcceptanceEventRequest
    
    Private webAuthenticationDetailField As WebAuthenticationDetail
    
    Private clientDetailField As ClientDetail
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    ''' <summary>
    ''' These options are wrapped as &lt;ProcessingOptions&gt;/&lt;Options&gt;. Nothing omits
    ''' the wrapper, and an empty array sends it empty.
    ''' </summary>
    Private processingOptionsField() As PublishTransferAcceptanceEventProcessingOptionType
    
    Private eventCaptureDetailField As EventCaptureDetail
    
    ''' <summary>
    ''' The &lt;Event&gt; wrapper holds one &lt;Packages&gt; per non-Nothing entry.
    ''' </summary>
    Private eventField() As TransferAcceptanceEventPackageDetail
    
    '''<remarks/>
    Public Property WebAuthenticationDetail() As WebAuthenticationDetail
        Get
            Return Me.webAuthenticationDetailField
        End Get
        Set
            Me.webAuthenticationDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClientDetail() As ClientDetail
        Get
            Return Me.clientDetailField
        End Get
        Set
            Me.clientDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
    Public Property ProcessingOptions() As PublishTransferAcceptanceEventProcessingOptionType()
        Get
            Return Me.processingOptionsField
        End Get
        Set
            Me.processingOptionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventCaptureDetail() As EventCaptureDetail
        Get
            Return Me.eventCaptureDetailField
        End Get
        Set
            Me.eventCaptureDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Packages", IsNullable:=false)>  _
    Public Property [Event]() As TransferAcceptanceEventPackageDetail()
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class PublishDeliveryEventReply
    
    ''' <summary>
    ''' The delivery reply matches the other replies. Results and Notifications stay Nothing
    ''' until something assigns them.
    ''' </summary>
    Private highestSeverityField As NotificationSeverityType
    
    Private notificationsField() As Notification
    
    Private transactionDetailField As TransactionDetail
    
    Private versionField As VersionId
    
    Private resultsField() As PackageEventResult
    
    '''<remarks/>
    Public Property HighestSeverity() As NotificationSeverityType
        Get
            Return Me.highestSeverityField
        End Get
        Set
            Me.highestSeverityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
    Public Property Notifications() As Notification()
        Get
            Return Me.notificationsField
        End Get
        Set
            Me.notificationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionDetail() As TransactionDetail
        Get
            Return Me.transactionDetailField
        End Get
        Set
            Me.transactionDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As VersionId
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Results")>  _
    Public Property Results() As PackageEventResult()
        Get
            Return Me.resultsField
        End Get
        Set
            Me.resultsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class RefusedPackageDeliveryDetail
    
    ''' <summary>
    ''' Reason is written only while ReasonSpecified is True. Description is free text sent as
    ''' given and omitted when Nothing.
    ''' </summary>
    Private reasonField As RefusedPackageDeliveryReasonType
    
    Private reasonFieldSpecified As Boolean
    
    Private descriptionField As String
    
    '''<remarks/>
    Public Property Reason() As RefusedPackageDeliveryReasonType
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReasonSpecified() As Boolean
        Get
            Return Me.reasonFieldSpecified
        End Get
        Set
            Me.reasonFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class DeliveredPackageEventDetail
    
    ''' <summary>
    ''' This type adds delivery status, refusal detail and attributes to the common
    ''' PackageEventDetail. Each addition is optional in the XML.
    ''' </summary>
    Private packageEventDetailField As PackageEventDetail
    
    Private statusField As PackageDeliveryEventStatusType
    
    ''' <summary>
    ''' As with the other flags, Status is written only while StatusSpecified is True.
    ''' </summary>
    Private statusFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Nothing RefusalDetail leaves the element out. The shown code does not tie this member
    ''' to Status, so a refusal detail is sent whenever it is set, whatever Status holds.
    ''' </summary>
    Private refusalDetailField As RefusedPackageDeliveryDetail
    
    ''' <summary>
    ''' Attributes are repeated &lt;Attributes&gt; siblings with no wrapper. Nothing and an
    ''' empty array both send none.
    ''' </summary>
    Private attributesField() As DeliveredPackageEventAttributeType
    
    '''<remarks/>
    Public Property PackageEventDetail() As PackageEventDetail
        Get
            Return Me.packageEventDetailField
        End Get
        Set
            Me.packageEventDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Status() As PackageDeliveryEventStatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StatusSpecified() As Boolean
        Get
            Return Me.statusFieldSpecified
        End Get
        Set
            Me.statusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RefusalDetail() As RefusedPackageDeliveryDetail
        Get
            Return Me.refusalDetailField
        End Get
        Set
            Me.refusalDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Attributes")>  _
    Public Property Attributes() As DeliveredPackageEventAttributeType()
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/scanposting/v3")>  _
Public Class DeliveredPackageSignatureDetail
    
    Private typeField As SignatureImageType
    
    ''' <summary>
    ''' Type is dropped unless TypeSpecified is True, so image bytes can be sent with no
    ''' declared type.
    ''' </summary>
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Image is written as base64 text under the same rule as BinaryBarcode.Value. A
    ''' 30,000-byte image becomes 40,000 characters in the message. Nothing omits the element.
    ''' </summary>
    Private imageField() As Byte
    
    '''<remarks/>
    Public Property Type() As SignatureImageType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property Image() As Byte()
        Get
            Return Me.imageField
        End Get
        Set
            Me.imageField = value
        End Set
    End Property
End Class
