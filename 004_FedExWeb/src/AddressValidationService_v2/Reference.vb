' Declares the data types that the XML serializer maps to and from the address validation web
' service's messages, all in one XML namespace so element names resolve against that schema.
' Address holds one postal address. ClientDetail, TransactionDetail, WebAuthenticationDetail and
' VersionId carry the account, transaction, credential and version blocks that accompany a
' request, and ClientDetail and TransactionDetail both reuse Localization. Notification and
' NotificationParameter carry status messages back to the caller. Each class is a plain holder of
' private fields behind properties, with no validation or ordering rules beyond how the serializer
' treats nulls, arrays and value types.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Diagnostics

Namespace AddressValidationService_v2
    
    ''' <summary>
    ''' Enum members are written and read as their exact names, so the XML text must match spelling
    ''' and case. No class in this file has a field of this type. An unset variable of it holds 0,
    ''' which is BUSINESS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Enum FedExAddressClassificationType
        
        BUSINESS
        
        MIXED
        
        RESIDENTIAL
        
        UNKNOWN
    End Enum
    
    ''' <summary>
    ''' ERROR is bracketed only because Error is a Visual Basic keyword, and it still serializes as
    ''' the plain text ERROR. Being member 0, ERROR is also what an unassigned field of this type
    ''' holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Enum NotificationSeverityType
        
        [ERROR]
        
        FAILURE
        
        NOTE
        
        SUCCESS
        
        WARNING
    End Enum
    
    ''' <summary>
    ''' When deserializing, text that matches none of these three names makes the serializer fail
    ''' rather than fall back to a default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Enum OperationalAddressStateType
        
        NORMALIZED
        
        RAW
        
        STANDARDIZED
    End Enum
    
    ''' <summary>
    ''' A handler receives the object that raised the event and an
    ''' addressValidationCompletedEventArgs instance. Unlike the types below, it carries no XML
    ''' attributes because it is never serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub addressValidationCompletedEventHandler(ByVal sender As Object, ByVal e As addressValidationCompletedEventArgs)

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Partial Public Class Address
        
        ''' <summary>
        ''' Each array item is written as its own repeated StreetLines element with no wrapping
        ''' parent element. A Nothing array writes no lines, and an empty array also writes none.
        ''' </summary>
        Private streetLinesField() As String
        
        ''' <summary>
        ''' String fields left as Nothing are omitted from the XML rather than sent as empty
        ''' elements, so an unset City simply does not appear.
        ''' </summary>
        Private cityField As String
        
        Private stateOrProvinceCodeField As String
        
        Private postalCodeField As String
        
        Private urbanizationCodeField As String
        
        Private countryCodeField As String
        
        Private countryNameField As String
        
        ''' <summary>
        ''' Boolean is a value type and cannot be Nothing, so on its own it could not tell "false"
        ''' apart from "not given"; the Specified flag below does that.
        ''' </summary>
        Private residentialField As Boolean
        
        ''' <summary>
        ''' Follows the serializer's xxxSpecified convention. Residential is written only while this
        ''' is True, and when reading, the serializer sets it True if the element was present. For
        ''' example, setting Residential = True while leaving this False sends no Residential
        ''' element at all.
        ''' </summary>
        Private residentialFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("StreetLines")>  _
        Public Property StreetLines() As String()
            Get
                Return Me.streetLinesField
            End Get
            Set
                Me.streetLinesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UrbanizationCode() As String
            Get
                Return Me.urbanizationCodeField
            End Get
            Set
                Me.urbanizationCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set
                Me.residentialField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResidentialSpecified() As Boolean
            Get
                ' Marked XmlIgnore so the flag itself never appears in the XML; it only controls
                ' whether Residential is emitted.
                Return Me.residentialFieldSpecified
            End Get
            Set
                Me.residentialFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Partial Public Class ClientDetail
        
        ''' <summary>
        ''' The serializer copies these identifier strings as text and applies no format checks, so
        ''' any check on their content has to happen before the request is sent.
        ''' </summary>
        Private accountNumberField As String
        
        Private meterNumberField As String
        
        Private integratorIdField As String
        
        ''' <summary>
        ''' Localization is a reference type, so a Nothing value drops the whole nested element. The
        ''' same Localization type is also used by TransactionDetail.
        ''' </summary>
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
        Public Property IntegratorId() As String
            Get
                Return Me.integratorIdField
            End Get
            Set
                Me.integratorIdField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class Notification
        
        ''' <summary>
        ''' Has no Specified companion, so Severity is always serialized. A Notification built
        ''' without setting it reports [ERROR], the enum's zero value.
        ''' </summary>
        Private severityField As NotificationSeverityType
        
        Private sourceField As String
        
        Private codeField As String
        
        Private messageField As String
        
        Private localizedMessageField As String
        
        ''' <summary>
        ''' Like StreetLines, each parameter is a repeated MessageParameters element directly inside
        ''' the notification. A response with none leaves this array as Nothing, not empty, so
        ''' callers should check for Nothing before looping.
        ''' </summary>
        Private messageParametersField() As NotificationParameter
        
        '''<remarks/>
        Public Property Severity() As NotificationSeverityType
            Get
                Return Me.severityField
            End Get
            Set
                Me.severityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LocalizedMessage() As String
            Get
                Return Me.localizedMessageField
            End Get
            Set
                Me.localizedMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("MessageParameters")>  _
        Public Property MessageParameters() As NotificationParameter()
            Get
                Return Me.messageParametersField
            End Get
            Set
                Me.messageParametersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Partial Public Class TransactionDetail
        
        ''' <summary>
        ''' TransactionDetail pairs a caller-chosen transaction id with an optional Localization.
        ''' Both are reference types and are omitted when Nothing.
        ''' </summary>
        Private customerTransactionIdField As String
        
        Private localizationField As Localization
        
        '''<remarks/>
        Public Property CustomerTransactionId() As String
            Get
                Return Me.customerTransactionIdField
            End Get
            Set
                Me.customerTransactionIdField = value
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Partial Public Class VersionId
        
        ''' <summary>
        ''' Field initializers give a new VersionId these values. The serializer builds objects
        ''' through the constructor before filling in elements, so any version element missing from
        ''' incoming XML keeps its initializer value here instead of becoming 0.
        ''' </summary>
        Private serviceIdField As String = "ship"
        
        ''' <summary>
        ''' The integer parts are value types with no Specified flags, so all three are always
        ''' written, including zeros.
        ''' </summary>
        Private majorField As Integer = 17
        
        Private intermediateField As Integer = 0
        
        Private minorField As Integer = 0
        
        '''<remarks/>
        Public Property ServiceId() As String
            Get
                Return Me.serviceIdField
            End Get
            Set
                Me.serviceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Major() As Integer
            Get
                Return Me.majorField
            End Get
            Set
                Me.majorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Intermediate() As Integer
            Get
                Return Me.intermediateField
            End Get
            Set
                Me.intermediateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Minor() As Integer
            Get
                Return Me.minorField
            End Get
            Set
                Me.minorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Partial Public Class WebAuthenticationDetail
        
        ''' <summary>
        ''' Two independent credential objects; either may be Nothing, in which case its element is
        ''' left out of the request.
        ''' </summary>
        Private parentCredentialField As WebAuthenticationCredential
        
        Private userCredentialField As WebAuthenticationCredential
        
        '''<remarks/>
        Public Property ParentCredential() As WebAuthenticationCredential
            Get
                Return Me.parentCredentialField
            End Get
            Set
                Me.parentCredentialField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserCredential() As WebAuthenticationCredential
            Get
                Return Me.userCredentialField
            End Get
            Set
                Me.userCredentialField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Partial Public Class Localization
        
        ''' <summary>
        ''' Both codes are free strings; nothing here checks them against a list of languages or
        ''' locales.
        ''' </summary>
        Private languageCodeField As String
        
        Private localeCodeField As String
        
        '''<remarks/>
        Public Property LanguageCode() As String
            Get
                Return Me.languageCodeField
            End Get
            Set
                Me.languageCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LocaleCode() As String
            Get
                Return Me.localeCodeField
            End Get
            Set
                Me.localeCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/addressvalidation/v4")>  _
    Public Class NotificationParameter
        
        ''' <summary>
        ''' A simple id/value text pair. Unlike most classes here, this class and Notification are
        ''' not declared Partial, so another file cannot add members to them through a partial
        ''' declaration.
        ''' </summary>
        Private idField As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/addressvalidation/v4")>  _
    Partial Public Class WebAuthenticationCredential
        
        ''' <summary>
        ''' Key and Password are kept as ordinary strings and written as element text exactly as
        ''' assigned. Clearing them means setting them to Nothing, which removes the elements from
        ''' the output.
        ''' </summary>
        Private keyField As String
        
        Private passwordField As String
        
        '''<remarks/>
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class

End Namespace
