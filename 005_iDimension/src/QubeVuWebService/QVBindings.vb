' Defines the XML data contracts exchanged with a measuring-device web service: response
' envelopes, device and network details, capture settings, and captured dimension, weight and
' image results. Every class is a plain holder of private fields behind get/set properties with no
' logic, and System.Xml.Serialization reads the attributes on them to decide which properties
' become XML elements and which become XML attributes, all in one shared namespace. A capture
' result travels as QVStatus, which holds CapturedData, which in turn nests ScaleData, Dimensions,
' RawDimensions and images from the Image hierarchy. Capture settings travel through
' QVCaptureDefinitionList, CaptureDefinitionDetail and the camera capture classes. No setter
' checks or converts anything, so ranges and consistency are whatever the XML carried, and Option
' Strict Off lets this file use implicit narrowing conversions and late binding.
Option Strict Off

Imports System.Xml.Serialization
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Web.Services.Description

Namespace QubeVuWebService
    
    ''' <summary>
    ''' Base type for the service's top-level replies, carrying only an optional Error. XmlRoot with
    ''' IsNullable true means a Nothing reply is written as an empty element marked xsi:nil="true"
    ''' rather than being dropped. The XmlInclude list lets a serializer built for this base type
    ''' also read and write the listed derived types, tagging them with xsi:type. For example, a
    ''' QVStatus held in a QVServiceResponse variable is written as a QVServiceResponse element with
    ''' xsi:type="QVStatus", and it comes back as a QVStatus instance.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://postea.com/WebServices/QubeVu", IsNullable:=true),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(QVDeviceInfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(QVStatus)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(QVCaptureDefinitionList)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(QVSystemTime)),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class QVServiceResponse
        
        ''' <summary>
        ''' Stays Nothing unless the XML contains an Error child element, and when it is Nothing no
        ''' Error element is written, so callers must test for Nothing before reading Code or
        ''' Message.
        ''' </summary>
        Private errorField As [Error]
        
        ''' <summary>
        ''' Inherited by QVStatus and QVCaptureDefinitionList, so every derived reply reports errors
        ''' the same way. The brackets only escape the Visual Basic keyword, and the XML element
        ''' name is plain Error.
        ''' </summary>
        Public Property [Error]() As [Error]
            Get
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Error report shared by QVServiceResponse and ScaleData. Both members are XML attributes, so
    ''' an error is written as a single empty element such as &lt;Error Code="5"
    ''' Message="text"/&gt;, with no child elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class [Error]
        
        ''' <summary>
        ''' An Integer, so when the Code attribute is missing on read it stays 0, which cannot be
        ''' told apart from an explicit Code="0".
        ''' </summary>
        Private codeField As Integer
        
        ''' <summary>
        ''' Stays Nothing when the Message attribute is absent, and a Nothing value is omitted on
        ''' write rather than written as an empty string.
        ''' </summary>
        Private messageField As String
        
        ''' <summary>
        ''' The attribute text must parse as an XML integer. Text such as "abc" makes
        ''' deserialization fail with an InvalidOperationException instead of yielding a default
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute, so the serializer escapes the message text as attribute
        ''' content, for example turning a double quote into &amp;quot;.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Barcode capture setting attached to a high-resolution camera entry. Its single BCTypes
    ''' member is written as a child element whose text is the XML name of the enum value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BarcodeCapture
        
        ''' <summary>
        ''' Being a value type, this holds the enum's zero value when the BCTypes element is
        ''' missing, so a missing element and an explicit zero member read back the same.
        ''' </summary>
        Private bCTypesField As BCTypeEnum
        
        Public Property BCTypes() As BCTypeEnum
            Get
                Return Me.bCTypesField
            End Get
            Set
                Me.bCTypesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One high-resolution camera entry inside CaptureDefinitionDetail.HighResImages. MinDpi,
    ''' MaxDpi and BarcodeCapture become child elements and ImageName becomes an attribute, giving
    ''' for example &lt;HighResCamCapture
    ''' ImageName="img1"&gt;&lt;MinDpi&gt;200&lt;/MinDpi&gt;&lt;MaxDpi&gt;600&lt;/MaxDpi&gt;&lt;/HighResCamCapture&gt;.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HighResCamCapture
        
        ''' <summary>
        ''' Both resolution bounds are stored exactly as set. Nothing here relates MinDpi to MaxDpi,
        ''' so a pair such as 600 and 200 passes through unchanged.
        ''' </summary>
        Private minDpiField As Integer
        
        Private maxDpiField As Integer
        
        ''' <summary>
        ''' When this is Nothing the BarcodeCapture element is left out of the XML.
        ''' </summary>
        Private barcodeCaptureField As BarcodeCapture
        
        Private imageNameField As String
        
        Public Property MinDpi() As Integer
            Get
                Return Me.minDpiField
            End Get
            Set
                Me.minDpiField = value
            End Set
        End Property
        
        Public Property MaxDpi() As Integer
            Get
                Return Me.maxDpiField
            End Get
            Set
                Me.maxDpiField = value
            End Set
        End Property
        
        Public Property BarcodeCapture() As BarcodeCapture
            Get
                Return Me.barcodeCaptureField
            End Get
            Set
                Me.barcodeCaptureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Placed on the entry's own start tag rather than in a child element. It is Nothing when
        ''' the attribute is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ImageName() As String
            Get
                Return Me.imageNameField
            End Get
            Set
                Me.imageNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single show/hide switch for the item outline overlay, used as Markings.ItemOutline.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemOutline
        
        Private visibleField As Boolean
        
        ''' <summary>
        ''' Written as xsd:boolean text "true" or "false". On read, "1" and "0" are accepted too,
        ''' and a missing attribute gives False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.visibleField
            End Get
            Set
                Me.visibleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Show/hide switch for the indicators overlay, referenced from Markings.Indicators. Its shape
    ''' matches the other single-Visible classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Indicators
        
        Private visibleField As Boolean
        
        ''' <summary>
        ''' A missing Visible attribute reads as False, the same as an explicit Visible="false".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.visibleField
            End Get
            Set
                Me.visibleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Show/hide switch for the dimensions overlay. It is reached through Markings.Dimensions,
    ''' which serializes as an element named Dimensions. It is a different type from the Dimensions
    ''' class that carries measured values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Markings_Dimensions
        
        Private visibleField As Boolean
        
        ''' <summary>
        ''' Stored as an attribute, so the whole setting fits in one element such as &lt;Dimensions
        ''' Visible="true"/&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.visibleField
            End Get
            Set
                Me.visibleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Show/hide switch for the scan identifier overlay, referenced from Markings.ScanId.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ScanId
        
        Private visibleField As Boolean
        
        ''' <summary>
        ''' Written as "true" or "false". A missing attribute defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.visibleField
            End Get
            Set
                Me.visibleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Show/hide switch for the date and time stamp overlay, referenced from
    ''' Markings.DateTimeStamp.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DateTimeStamp
        
        Private visibleField As Boolean
        
        ''' <summary>
        ''' Written as "true" or "false". A missing attribute defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.visibleField
            End Get
            Set
                Me.visibleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Show/hide switch for the serial number overlay, referenced from Markings.SerialNumber.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SerialNumber
        
        Private visibleField As Boolean
        
        ''' <summary>
        ''' Written as "true" or "false". A missing attribute defaults to False.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.visibleField
            End Get
            Set
                Me.visibleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the six overlay switches for a low-resolution camera image. Each switch is an
    ''' optional child element. For example, &lt;Markings&gt;&lt;SerialNumber
    ''' Visible="true"/&gt;&lt;ScanId Visible="false"/&gt;&lt;/Markings&gt; leaves DateTimeStamp,
    ''' Dimensions, Indicators and ItemOutline as Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Markings
        
        ''' <summary>
        ''' Each of these six references is Nothing until set or read from XML, and Nothing ones are
        ''' skipped on write. Code that walks the overlays has to test each one before reading
        ''' Visible.
        ''' </summary>
        Private serialNumberField As SerialNumber
        
        Private dateTimeStampField As DateTimeStamp
        
        Private scanIdField As ScanId
        
        Private dimensionsField As Markings_Dimensions
        
        Private indicatorsField As Indicators
        
        Private itemOutlineField As ItemOutline
        
        Public Property SerialNumber() As SerialNumber
            Get
                Return Me.serialNumberField
            End Get
            Set
                Me.serialNumberField = value
            End Set
        End Property
        
        Public Property DateTimeStamp() As DateTimeStamp
            Get
                Return Me.dateTimeStampField
            End Get
            Set
                Me.dateTimeStampField = value
            End Set
        End Property
        
        Public Property ScanId() As ScanId
            Get
                Return Me.scanIdField
            End Get
            Set
                Me.scanIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property and element name here is Dimensions, but the type is Markings_Dimensions.
        ''' Only its Visible flag travels, not any measurements.
        ''' </summary>
        Public Property Dimensions() As Markings_Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        Public Property Indicators() As Indicators
            Get
                Return Me.indicatorsField
            End Get
            Set
                Me.indicatorsField = value
            End Set
        End Property
        
        Public Property ItemOutline() As ItemOutline
            Get
                Return Me.itemOutlineField
            End Get
            Set
                Me.itemOutlineField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One low-resolution camera entry inside CaptureDefinitionDetail.LowResImages. ResX, ResY and
    ''' Markings are child elements and ImageName is an attribute. It pairs with HighResCamCapture,
    ''' which carries DPI bounds and barcode settings instead of a resolution and overlays.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LowResCamCapture
        
        ''' <summary>
        ''' Both resolution values are stored as given with no range check, and a missing element
        ''' leaves them at 0.
        ''' </summary>
        Private resXField As Integer
        
        Private resYField As Integer
        
        ''' <summary>
        ''' Nothing when the Markings element is absent, which means no overlay settings are sent
        ''' for this camera.
        ''' </summary>
        Private markingsField As Markings
        
        Private imageNameField As String
        
        Public Property ResX() As Integer
            Get
                Return Me.resXField
            End Get
            Set
                Me.resXField = value
            End Set
        End Property
        
        Public Property ResY() As Integer
            Get
                Return Me.resYField
            End Get
            Set
                Me.resYField = value
            End Set
        End Property
        
        Public Property Markings() As Markings
            Get
                Return Me.markingsField
            End Get
            Set
                Me.markingsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same attribute placement as HighResCamCapture.ImageName, so both camera kinds identify
        ''' their image the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ImageName() As String
            Get
                Return Me.imageNameField
            End Get
            Set
                Me.imageNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Network settings record whose eight members all serialize as child elements. Addresses,
    ''' mask, gateway, MAC and lease expiry are kept as raw strings, so no format check or parsing
    ''' happens here, and a malformed value passes through unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NetworkInfo
        
        Private ipField As String
        
        Private networkMaskField As String
        
        Private gatewayField As String
        
        ''' <summary>
        ''' Both Boolean members default to False when their elements are missing, so a missing
        ''' IsDhcp reads the same as an explicit false.
        ''' </summary>
        Private isDhcpField As Boolean
        
        ''' <summary>
        ''' Left as text rather than a date type, so any format the device sends is accepted and
        ''' callers must parse it themselves.
        ''' </summary>
        Private leaseExpiresField As String
        
        Private macAddressField As String
        
        Private hostnameField As String
        
        Private sslEnabledField As Boolean
        
        Public Property Ip() As String
            Get
                Return Me.ipField
            End Get
            Set
                Me.ipField = value
            End Set
        End Property
        
        Public Property NetworkMask() As String
            Get
                Return Me.networkMaskField
            End Get
            Set
                Me.networkMaskField = value
            End Set
        End Property
        
        Public Property Gateway() As String
            Get
                Return Me.gatewayField
            End Get
            Set
                Me.gatewayField = value
            End Set
        End Property
        
        Public Property IsDhcp() As Boolean
            Get
                Return Me.isDhcpField
            End Get
            Set
                Me.isDhcpField = value
            End Set
        End Property
        
        Public Property LeaseExpires() As String
            Get
                Return Me.leaseExpiresField
            End Get
            Set
                Me.leaseExpiresField = value
            End Set
        End Property
        
        Public Property MacAddress() As String
            Get
                Return Me.macAddressField
            End Get
            Set
                Me.macAddressField = value
            End Set
        End Property
        
        Public Property Hostname() As String
            Get
                Return Me.hostnameField
            End Get
            Set
                Me.hostnameField = value
            End Set
        End Property
        
        Public Property SslEnabled() As Boolean
            Get
                Return Me.sslEnabledField
            End Get
            Set
                Me.sslEnabledField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Device identity record made only of string child elements, each of which is Nothing when
    ''' absent and omitted on write when Nothing. Values, including FirmwareCrc, are only carried
    ''' and never computed or checked here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeviceInfo
        
        Private modelNoField As String
        
        Private manufacturerField As String
        
        Private firmwareVersionField As String
        
        Private serialNoField As String
        
        Private certificateNoField As String
        
        Private certificateTypeField As String
        
        Private firmwareCrcField As String
        
        Public Property ModelNo() As String
            Get
                Return Me.modelNoField
            End Get
            Set
                Me.modelNoField = value
            End Set
        End Property
        
        Public Property Manufacturer() As String
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
            End Set
        End Property
        
        Public Property FirmwareVersion() As String
            Get
                Return Me.firmwareVersionField
            End Get
            Set
                Me.firmwareVersionField = value
            End Set
        End Property
        
        Public Property SerialNo() As String
            Get
                Return Me.serialNoField
            End Get
            Set
                Me.serialNoField = value
            End Set
        End Property
        
        Public Property CertificateNo() As String
            Get
                Return Me.certificateNoField
            End Get
            Set
                Me.certificateNoField = value
            End Set
        End Property
        
        Public Property CertificateType() As String
            Get
                Return Me.certificateTypeField
            End Get
            Set
                Me.certificateTypeField = value
            End Set
        End Property
        
        Public Property FirmwareCrc() As String
            Get
                Return Me.firmwareCrcField
            End Get
            Set
                Me.firmwareCrcField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Short list entry used by QVCaptureDefinitionList. It carries only a Name attribute, so each
    ''' entry is written as an empty element such as &lt;CaptureDefinition Name="default"/&gt;,
    ''' while the full settings live in CaptureDefinitionDetail.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CaptureDefinition
        
        Private nameField As String
        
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
    ''' One barcode read, held in HighResImage.Barcodes. Its four representations are independent
    ''' string child elements, and nothing here derives one from another.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Barcode
        
        Private rawDataField As String
        
        Private encodedDataField As String
        
        Private decodedDataField As String
        
        Private textDataField As String
        
        Public Property RawData() As String
            Get
                Return Me.rawDataField
            End Get
            Set
                Me.rawDataField = value
            End Set
        End Property
        
        Public Property EncodedData() As String
            Get
                Return Me.encodedDataField
            End Get
            Set
                Me.encodedDataField = value
            End Set
        End Property
        
        Public Property DecodedData() As String
            Get
                Return Me.decodedDataField
            End Get
            Set
                Me.decodedDataField = value
            End Set
        End Property
        
        Public Property TextData() As String
            Get
                Return Me.textDataField
            End Get
            Set
                Me.textDataField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Integer vertex used by Face. X and Y are child elements, not attributes, so a vertex is
    ''' written as &lt;Point&gt;&lt;X&gt;10&lt;/X&gt;&lt;Y&gt;20&lt;/Y&gt;&lt;/Point&gt;.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Point
        
        Private xField As Integer
        
        Private yField As Integer
        
        Public Property X() As Integer
            Get
                Return Me.xField
            End Get
            Set
                Me.xField = value
            End Set
        End Property
        
        Public Property Y() As Integer
            Get
                Return Me.yField
            End Get
            Set
                Me.yField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One polygon of a wireframe: an ordered vertex array plus a Visible attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Face
        
        ''' <summary>
        ''' A Nothing array leaves out the Vertices element, while a zero-length array writes an
        ''' empty &lt;Vertices/&gt;. On read those come back as Nothing and as an empty array
        ''' respectively.
        ''' </summary>
        Private verticesField() As Point
        
        Private visibleField As Boolean
        
        ''' <summary>
        ''' Items are written as Point elements inside the Vertices wrapper. IsNullable false means
        ''' a Nothing entry in the array is skipped on write instead of being written with xsi:nil,
        ''' so the XML can have fewer points than the array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Vertices() As Point()
            Get
                Return Me.verticesField
            End Get
            Set
                Me.verticesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Per-face visibility. It is False when the attribute is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Visible() As Boolean
            Get
                Return Me.visibleField
            End Get
            Set
                Me.visibleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Collection of faces outlining an item, used as ItemImage.ItemWireFrame. Tracing one face
    ''' gives &lt;ItemWireFrame&gt;&lt;Faces&gt;&lt;Face
    ''' Visible="true"&gt;&lt;Vertices&gt;&lt;Point&gt;...&lt;/Point&gt;&lt;/Vertices&gt;&lt;/Face&gt;&lt;/Faces&gt;&lt;/ItemWireFrame&gt;.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class WireFrame
        
        ''' <summary>
        ''' The array items default to elements named Face inside the Faces wrapper. A Nothing array
        ''' omits the wrapper entirely.
        ''' </summary>
        Private facesField() As Face
        
        Public Property Faces() As Face()
            Get
                Return Me.facesField
            End Get
            Set
                Me.facesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Rectangle given by an integer center plus three Single values, used as ItemImage.ItemRect.
    ''' All five are child elements, and the Singles are written as invariant-culture text such as
    ''' 12.5, whatever the machine's locale.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class QVRect
        
        Private centerXField As Integer
        
        Private centerYField As Integer
        
        ''' <summary>
        ''' D1, D2 and Theta are stored as received. No normalisation of sign or angle range happens
        ''' here.
        ''' </summary>
        Private d1Field As Single
        
        Private d2Field As Single
        
        Private thetaField As Single
        
        Public Property CenterX() As Integer
            Get
                Return Me.centerXField
            End Get
            Set
                Me.centerXField = value
            End Set
        End Property
        
        Public Property CenterY() As Integer
            Get
                Return Me.centerYField
            End Get
            Set
                Me.centerYField = value
            End Set
        End Property
        
        Public Property D1() As Single
            Get
                Return Me.d1Field
            End Get
            Set
                Me.d1Field = value
            End Set
        End Property
        
        Public Property D2() As Single
            Get
                Return Me.d2Field
            End Get
            Set
                Me.d2Field = value
            End Set
        End Property
        
        Public Property Theta() As Single
            Get
                Return Me.thetaField
            End Get
            Set
                Me.thetaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Root of the image hierarchy: Image, then ItemImage, then LowResImage, HighResImage and
    ''' TrackerImage. Url, Name and CamLocation are attributes inherited by every subtype. The
    ''' XmlInclude list lets a member typed as Image hold any subtype, which is then written with an
    ''' xsi:type naming the subtype.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LowResImage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(HighResImage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackerImage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemImage)),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Image
        
        ''' <summary>
        ''' Kept as a plain string. Nothing here fetches the image or checks that the text is a
        ''' well-formed address.
        ''' </summary>
        Private urlField As String
        
        Private nameField As String
        
        Private camLocationField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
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
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property CamLocation() As String
            Get
                Return Me.camLocationField
            End Get
            Set
                Me.camLocationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds item geometry to an image: a bounding rectangle and a wireframe, both optional child
    ''' elements that are Nothing when absent. Its own XmlInclude list repeats the three leaf types
    ''' so a member typed as ItemImage can also carry them polymorphically.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LowResImage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(HighResImage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TrackerImage)),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemImage
        Inherits Image
        
        Private itemRectField As QVRect
        
        Private itemWireFrameField As WireFrame
        
        Public Property ItemRect() As QVRect
            Get
                Return Me.itemRectField
            End Get
            Set
                Me.itemRectField = value
            End Set
        End Property
        
        Public Property ItemWireFrame() As WireFrame
            Get
                Return Me.itemWireFrameField
            End Get
            Set
                Me.itemWireFrameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members. It exists as a separate type, so its XML type name and the array item name
    ''' in CapturedData.LowResImages differ from the other image kinds.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LowResImage
        Inherits ItemImage
    End Class
    
    ''' <summary>
    ''' The only leaf image type with extra data: the barcodes read from that image.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HighResImage
        Inherits ItemImage
        
        ''' <summary>
        ''' Written as &lt;Barcodes&gt;&lt;Barcode&gt;...&lt;/Barcode&gt;&lt;/Barcodes&gt;. A
        ''' Nothing array means no Barcodes element, and an empty array means an empty wrapper.
        ''' </summary>
        Private barcodesField() As Barcode
        
        Public Property Barcodes() As Barcode()
            Get
                Return Me.barcodesField
            End Get
            Set
                Me.barcodesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members beyond ItemImage. CapturedData holds at most one of these, unlike the two
    ''' image arrays.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TrackerImage
        Inherits ItemImage
    End Class
    
    ''' <summary>
    ''' Length, width and height as child elements, with DimUnit as an attribute. It carries the
    ''' same three measures as Dimensions but none of its status flags.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RawDimensions
        
        ''' <summary>
        ''' Decimal values are written with invariant formatting, so 12.5 stays 12.5 in the XML on
        ''' any locale. No unit conversion happens, and the numbers are only meaningful together
        ''' with DimUnit.
        ''' </summary>
        Private lengthField As Decimal
        
        Private widthField As Decimal
        
        Private heightField As Decimal
        
        Private dimUnitField As String
        
        Public Property Length() As Decimal
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        Public Property Width() As Decimal
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        Public Property Height() As Decimal
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property DimUnit() As String
            Get
                Return Me.dimUnitField
            End Get
            Set
                Me.dimUnitField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Measured dimensions plus status flags. The three measures are child elements and the eight
    ''' flags or unit are attributes, so a result looks like &lt;Dimensions Irregular="false"
    ''' Undersize="0"
    ''' DimUnit="cm"&gt;&lt;Length&gt;30&lt;/Length&gt;&lt;Width&gt;20&lt;/Width&gt;&lt;Height&gt;10&lt;/Height&gt;&lt;/Dimensions&gt;.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Dimensions
        
        ''' <summary>
        ''' The three measures default to 0 when their elements are missing, so an absent value
        ''' cannot be told apart from a true zero without checking UnknownDimensions.
        ''' </summary>
        Private lengthField As Decimal
        
        Private widthField As Decimal
        
        Private heightField As Decimal
        
        ''' <summary>
        ''' Flag and reason are separate fields. Nothing forces a reason when the flag is True, or
        ''' clears the reason when it is False.
        ''' </summary>
        Private unknownDimensionsField As Boolean
        
        Private unknownDimensionsReasonField As String
        
        Private irregularField As Boolean
        
        ''' <summary>
        ''' Undersize, Oversize, Refinement and OutOfBounds are Integers rather than Booleans, so
        ''' they can carry any count or code. Each reads as 0 when its attribute is missing.
        ''' </summary>
        Private undersizeField As Integer
        
        Private oversizeField As Integer
        
        Private refinementField As Integer
        
        Private dimUnitField As String
        
        Private outOfBoundsField As Integer
        
        Public Property Length() As Decimal
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        Public Property Width() As Decimal
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
        
        Public Property Height() As Decimal
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UnknownDimensions() As Boolean
            Get
                Return Me.unknownDimensionsField
            End Get
            Set
                Me.unknownDimensionsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property UnknownDimensionsReason() As String
            Get
                Return Me.unknownDimensionsReasonField
            End Get
            Set
                Me.unknownDimensionsReasonField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Irregular() As Boolean
            Get
                Return Me.irregularField
            End Get
            Set
                Me.irregularField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Undersize() As Integer
            Get
                Return Me.undersizeField
            End Get
            Set
                Me.undersizeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Oversize() As Integer
            Get
                Return Me.oversizeField
            End Get
            Set
                Me.oversizeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Refinement() As Integer
            Get
                Return Me.refinementField
            End Get
            Set
                Me.refinementField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property DimUnit() As String
            Get
                Return Me.dimUnitField
            End Get
            Set
                Me.dimUnitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OutOfBounds() As Integer
            Get
                Return Me.outOfBoundsField
            End Get
            Set
                Me.outOfBoundsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One scale reading, nested in CapturedData.ScaleData. It carries its own Error element, so a
    ''' reading problem can be reported here while the surrounding QVStatus has no response-level
    ''' Error. Only Name is an attribute, and the other members are child elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ScaleData
        
        Private errorField As [Error]
        
        ''' <summary>
        ''' Weight and ScaleFactor are both integers stored as received. Nothing in this class
        ''' combines them into another value.
        ''' </summary>
        Private weightField As Integer
        
        Private scaleFactorField As Integer
        
        Private isStableField As Boolean
        
        Private weightUnitField As String
        
        ''' <summary>
        ''' Raw and display forms of the reading are independent strings. Neither is derived from
        ''' Weight here.
        ''' </summary>
        Private rawDataField As String
        
        Private displayWeightField As String
        
        Private nameField As String
        
        Public Property [Error]() As [Error]
            Get
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
            End Set
        End Property
        
        Public Property Weight() As Integer
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        Public Property ScaleFactor() As Integer
            Get
                Return Me.scaleFactorField
            End Get
            Set
                Me.scaleFactorField = value
            End Set
        End Property
        
        Public Property IsStable() As Boolean
            Get
                Return Me.isStableField
            End Get
            Set
                Me.isStableField = value
            End Set
        End Property
        
        Public Property WeightUnit() As String
            Get
                Return Me.weightUnitField
            End Get
            Set
                Me.weightUnitField = value
            End Set
        End Property
        
        Public Property RawData() As String
            Get
                Return Me.rawDataField
            End Get
            Set
                Me.rawDataField = value
            End Set
        End Property
        
        Public Property DisplayWeight() As String
            Get
                Return Me.displayWeightField
            End Get
            Set
                Me.displayWeightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Identifies the scale on the element's start tag. It is Nothing when absent.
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
    ''' Aggregate result of one capture, carried by QVStatus.CapturedData. Each reference member may
    ''' be Nothing and is then omitted, so consumers must test ScaleData, Dimensions, RawDimensions,
    ''' TrackerImage and both image arrays before use.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CapturedData
        
        ''' <summary>
        ''' A timestamp kept as text, with no parsing or time-zone handling in this class.
        ''' </summary>
        Private dateTimeField As String
        
        ''' <summary>
        ''' A Decimal, separate from ScaleData.Weight, which is an Integer. Nothing here keeps the
        ''' two in step.
        ''' </summary>
        Private weightField As Decimal
        
        Private scaleDataField As ScaleData
        
        Private dimensionsField As Dimensions
        
        Private rawDimensionsField As RawDimensions
        
        Private trackerImageField As TrackerImage
        
        ''' <summary>
        ''' The two arrays are written as
        ''' &lt;LowResImages&gt;&lt;LowResImage&gt;...&lt;/LowResImage&gt;&lt;/LowResImages&gt; and
        ''' &lt;HighResImages&gt;&lt;HighResImage&gt;...&lt;/HighResImage&gt;&lt;/HighResImages&gt;.
        ''' Because the element types are concrete, no xsi:type is needed for them.
        ''' </summary>
        Private lowResImagesField() As LowResImage
        
        Private highResImagesField() As HighResImage
        
        Private captureDefinitionNameField As String
        
        Private captureIdField As String
        
        Public Property DateTime() As String
            Get
                Return Me.dateTimeField
            End Get
            Set
                Me.dateTimeField = value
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
        
        Public Property ScaleData() As ScaleData
            Get
                Return Me.scaleDataField
            End Get
            Set
                Me.scaleDataField = value
            End Set
        End Property
        
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        Public Property RawDimensions() As RawDimensions
            Get
                Return Me.rawDimensionsField
            End Get
            Set
                Me.rawDimensionsField = value
            End Set
        End Property
        
        Public Property TrackerImage() As TrackerImage
            Get
                Return Me.trackerImageField
            End Get
            Set
                Me.trackerImageField = value
            End Set
        End Property
        
        Public Property LowResImages() As LowResImage()
            Get
                Return Me.lowResImagesField
            End Get
            Set
                Me.lowResImagesField = value
            End Set
        End Property
        
        Public Property HighResImages() As HighResImage()
            Get
                Return Me.highResImagesField
            End Get
            Set
                Me.highResImagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The capture definition name and capture id sit on the CapturedData start tag. They are
        ''' Nothing when absent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property CaptureDefinitionName() As String
            Get
                Return Me.captureDefinitionNameField
            End Get
            Set
                Me.captureDefinitionNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property CaptureId() As String
            Get
                Return Me.captureIdField
            End Get
            Set
                Me.captureIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Status reply that derives from QVServiceResponse, so its XML also carries the inherited
    ''' optional Error child. Like the base it has XmlRoot with IsNullable true, so it can be
    ''' serialized on its own as a document root.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://postea.com/WebServices/QubeVu", IsNullable:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class QVStatus
        Inherits QVServiceResponse
        
        ''' <summary>
        ''' A separate timestamp from CapturedData.DateTime. Both are plain strings, and nothing
        ''' links them.
        ''' </summary>
        Private dateTimeField As String
        
        ''' <summary>
        ''' Nothing when the reply has no captured data, for example when only Status or Error is
        ''' filled in.
        ''' </summary>
        Private capturedDataField As CapturedData
        
        ''' <summary>
        ''' Carried as text only. No checksum is computed or verified in this class.
        ''' </summary>
        Private crcField As String
        
        ''' <summary>
        ''' Also present as CapturedData.CaptureId. The two are independent fields, and nothing here
        ''' keeps them equal.
        ''' </summary>
        Private captureIdField As String
        
        ''' <summary>
        ''' Status and ExtendedStatus are free-form strings with no enumeration or validation in
        ''' this class.
        ''' </summary>
        Private statusField As String
        
        Private extendedStatusField As String
        
        ''' <summary>
        ''' Same Integer meaning as Dimensions.OutOfBounds by name, but stored separately, so the
        ''' two can differ.
        ''' </summary>
        Private outOfBoundsField As Integer
        
        Public Property DateTime() As String
            Get
                Return Me.dateTimeField
            End Get
            Set
                Me.dateTimeField = value
            End Set
        End Property
        
        Public Property CapturedData() As CapturedData
            Get
                Return Me.capturedDataField
            End Get
            Set
                Me.capturedDataField = value
            End Set
        End Property
        
        Public Property Crc() As String
            Get
                Return Me.crcField
            End Get
            Set
                Me.crcField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property CaptureId() As String
            Get
                Return Me.captureIdField
            End Get
            Set
                Me.captureIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ExtendedStatus() As String
            Get
                Return Me.extendedStatusField
            End Get
            Set
                Me.extendedStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OutOfBounds() As Integer
            Get
                Return Me.outOfBoundsField
            End Get
            Set
                Me.outOfBoundsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply listing available capture definitions. It inherits the optional Error child from
    ''' QVServiceResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://postea.com/WebServices/QubeVu", IsNullable:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class QVCaptureDefinitionList
        Inherits QVServiceResponse
        
        ''' <summary>
        ''' Written as &lt;CaptureDefinitions&gt;&lt;CaptureDefinition
        ''' Name="..."/&gt;&lt;/CaptureDefinitions&gt;. A Nothing array omits the wrapper, so an
        ''' empty list and a missing list look different in the XML.
        ''' </summary>
        Private captureDefinitionsField() As CaptureDefinition
        
        Public Property CaptureDefinitions() As CaptureDefinition()
            Get
                Return Me.captureDefinitionsField
            End Get
            Set
                Me.captureDefinitionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Full settings for one capture definition. It has its own XmlRoot but does not derive from
    ''' QVServiceResponse, so it has no Error member. TimeoutMsecs, the two camera arrays and
    ''' NoDimItems are child elements, and Name is an attribute matching CaptureDefinition.Name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://postea.com/WebServices/QubeVu"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://postea.com/WebServices/QubeVu", IsNullable:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CaptureDefinitionDetail
        
        ''' <summary>
        ''' An Integer stored as given. It is 0 when the element is missing, and no range is
        ''' enforced.
        ''' </summary>
        Private timeoutMsecsField As Integer
        
        ''' <summary>
        ''' Array items default to elements named LowResCamCapture and HighResCamCapture. The
        ''' property names match those in CapturedData, but the item types here are camera settings,
        ''' not captured images.
        ''' </summary>
        Private lowResImagesField() As LowResCamCapture
        
        Private highResImagesField() As HighResCamCapture
        
        ''' <summary>
        ''' A value type, so a missing NoDimItems element leaves the enum at its zero value.
        ''' </summary>
        Private noDimItemsField As ItemTypeEnum
        
        Private nameField As String
        
        Public Property TimeoutMsecs() As Integer
            Get
                Return Me.timeoutMsecsField
            End Get
            Set
                Me.timeoutMsecsField = value
            End Set
        End Property
        
        Public Property LowResImages() As LowResCamCapture()
            Get
                Return Me.lowResImagesField
            End Get
            Set
                Me.lowResImagesField = value
            End Set
        End Property
        
        Public Property HighResImages() As HighResCamCapture()
            Get
                Return Me.highResImagesField
            End Get
            Set
                Me.highResImagesField = value
            End Set
        End Property
        
        Public Property NoDimItems() As ItemTypeEnum
            Get
                Return Me.noDimItemsField
            End Get
            Set
                Me.noDimItemsField = value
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
    
End Namespace
