Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace ShipService_v12
    
    ''' <summary>
    ''' Every type in this file maps to the same XmlType namespace, and each property becomes an
    ''' element of that name. Elements are written in declaration order. Renaming or reordering a
    ''' property changes the XML on the wire. The class is marked as generated, so hand edits are
    ''' lost when the web reference is refreshed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class RequestedPackageLineItem
        
        ''' <summary>
        ''' This is a String because of the xsd positiveInteger DataType, and the serializer writes
        ''' the text as given. Supply digits starting at "1", for example "1", "2", "3". When left
        ''' as Nothing, the element is omitted.
        ''' </summary>
        Private sequenceNumberField As String
        
        ''' <summary>
        ''' nonNegativeInteger, unlike SequenceNumber, admits "0". Like the other String-typed
        ''' numbers here, the value is not parsed on this side.
        ''' </summary>
        Private groupNumberField As String
        
        ''' <summary>
        ''' nonNegativeInteger held as text, so "0" is a legal value. When left as Nothing, the
        ''' element is omitted.
        ''' </summary>
        Private groupPackageCountField As String
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        Private insuredValueField As Money
        
        Private weightField As Weight
        
        Private dimensionsField As Dimensions
        
        ''' <summary>
        ''' This is a value type, so it can never be Nothing. Whether it is sent depends only on
        ''' PhysicalPackagingSpecified.
        ''' </summary>
        Private physicalPackagingField As PhysicalPackagingType
        
        ''' <summary>
        ''' The serializer writes PhysicalPackaging only while this is True, and sets it True on
        ''' read when the element is present. Assigning PhysicalPackaging alone sends nothing.
        ''' XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        Private physicalPackagingFieldSpecified As Boolean
        
        Private itemDescriptionField As String
        
        Private itemDescriptionForClearanceField As String
        
        ''' <summary>
        ''' With XmlElement on an array, each item is written as a repeated CustomerReferences
        ''' sibling with no wrapper element. A Nothing or empty array writes no element at all.
        ''' </summary>
        Private customerReferencesField() As CustomerReference
        
        Private specialServicesRequestedField As PackageSpecialServicesRequested
        
        ''' <summary>
        ''' Written flat like CustomerReferences, one ContentRecords element per item. Because
        ''' nothing wraps the items, an empty list and an absent list look the same in the XML.
        ''' </summary>
        Private contentRecordsField() As ContentRecord
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupNumber() As String
            Get
                Return Me.groupNumberField
            End Get
            Set
                Me.groupNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property GroupPackageCount() As String
            Get
                Return Me.groupPackageCountField
            End Get
            Set
                Me.groupPackageCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableHandlingChargeDetail() As VariableHandlingChargeDetail
            Get
                Return Me.variableHandlingChargeDetailField
            End Get
            Set
                Me.variableHandlingChargeDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InsuredValue() As Money
            Get
                Return Me.insuredValueField
            End Get
            Set
                Me.insuredValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As Weight
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Dimensions() As Dimensions
            Get
                Return Me.dimensionsField
            End Get
            Set
                Me.dimensionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhysicalPackaging() As PhysicalPackagingType
            Get
                Return Me.physicalPackagingField
            End Get
            Set
                Me.physicalPackagingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PhysicalPackagingSpecified() As Boolean
            Get
                Return Me.physicalPackagingFieldSpecified
            End Get
            Set
                Me.physicalPackagingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemDescription() As String
            Get
                Return Me.itemDescriptionField
            End Get
            Set
                Me.itemDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemDescriptionForClearance() As String
            Get
                Return Me.itemDescriptionForClearanceField
            End Get
            Set
                Me.itemDescriptionForClearanceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")>  _
        Public Property CustomerReferences() As CustomerReference()
            Get
                Return Me.customerReferencesField
            End Get
            Set
                Me.customerReferencesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialServicesRequested() As PackageSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ContentRecords")>  _
        Public Property ContentRecords() As ContentRecord()
            Get
                Return Me.contentRecordsField
            End Get
            Set
                Me.contentRecordsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class PackageSpecialServicesRequested
        
        ''' <summary>
        ''' Each detail below is a reference type and is left out of the XML while Nothing.
        ''' SpecialServiceTypes is written as repeated sibling elements in array order.
        ''' </summary>
        Private specialServiceTypesField() As PackageSpecialServiceType
        
        Private codDetailField As CodDetail
        
        Private dangerousGoodsDetailField As DangerousGoodsDetail
        
        ''' <summary>
        ''' This reuses the same Weight type as the line item's own Weight. The units and value
        ''' rules are whatever that type carries.
        ''' </summary>
        Private dryIceWeightField As Weight
        
        Private signatureOptionDetailField As SignatureOptionDetail
        
        Private priorityAlertDetailField As PriorityAlertDetail
        
        Private alcoholDetailField As AlcoholDetail
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As PackageSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set
                Me.codDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DangerousGoodsDetail() As DangerousGoodsDetail
            Get
                Return Me.dangerousGoodsDetailField
            End Get
            Set
                Me.dangerousGoodsDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DryIceWeight() As Weight
            Get
                Return Me.dryIceWeightField
            End Get
            Set
                Me.dryIceWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureOptionDetail() As SignatureOptionDetail
            Get
                Return Me.signatureOptionDetailField
            End Get
            Set
                Me.signatureOptionDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriorityAlertDetail() As PriorityAlertDetail
            Get
                Return Me.priorityAlertDetailField
            End Get
            Set
                Me.priorityAlertDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AlcoholDetail() As AlcoholDetail
            Get
                Return Me.alcoholDetailField
            End Get
            Set
                Me.alcoholDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class SignatureOptionDetail
        
        ''' <summary>
        ''' OptionType has no Specified flag, so the serializer always writes it. If
        ''' SignatureOptionType is an enum, a field that was never set goes out as its first member
        ''' rather than being omitted.
        ''' </summary>
        Private optionTypeField As SignatureOptionType
        
        Private signatureReleaseNumberField As String
        
        '''<remarks/>
        Public Property OptionType() As SignatureOptionType
            Get
                Return Me.optionTypeField
            End Get
            Set
                Me.optionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureReleaseNumber() As String
            Get
                Return Me.signatureReleaseNumberField
            End Get
            Set
                Me.signatureReleaseNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class PriorityAlertDetail
        
        ''' <summary>
        ''' Repeated EnhancementTypes siblings with no wrapper. A Nothing array writes none.
        ''' </summary>
        Private enhancementTypesField() As PriorityAlertEnhancementType
        
        ''' <summary>
        ''' Each string becomes its own Content element in array order. A Nothing entry inside the
        ''' array is skipped rather than written empty.
        ''' </summary>
        Private contentField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EnhancementTypes")>  _
        Public Property EnhancementTypes() As PriorityAlertEnhancementType()
            Get
                Return Me.enhancementTypesField
            End Get
            Set
                Me.enhancementTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Content")>  _
        Public Property Content() As String()
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class AlcoholDetail
        
        ''' <summary>
        ''' Value-type field paired with RecipientTypeSpecified. Setting only this sends no element.
        ''' </summary>
        Private recipientTypeField As AlcoholRecipientType
        
        ''' <summary>
        ''' Must be True for RecipientType to be written. After a read, a False here means the
        ''' element was absent.
        ''' </summary>
        Private recipientTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RecipientType() As AlcoholRecipientType
            Get
                Return Me.recipientTypeField
            End Get
            Set
                Me.recipientTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RecipientTypeSpecified() As Boolean
            Get
                Return Me.recipientTypeFieldSpecified
            End Get
            Set
                Me.recipientTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class ContentRecord
        
        Private partNumberField As String
        
        Private itemNumberField As String
        
        ''' <summary>
        ''' nonNegativeInteger kept as a String, so "0" is allowed and no numeric conversion or
        ''' range check happens here.
        ''' </summary>
        Private receivedQuantityField As String
        
        Private descriptionField As String
        
        '''<remarks/>
        Public Property PartNumber() As String
            Get
                Return Me.partNumberField
            End Get
            Set
                Me.partNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemNumber() As String
            Get
                Return Me.itemNumberField
            End Get
            Set
                Me.itemNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ReceivedQuantity() As String
            Get
                Return Me.receivedQuantityField
            End Get
            Set
                Me.receivedQuantityField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class DeleteShipmentRequest
        
        ''' <summary>
        ''' This request carries the same authentication, client, transaction and version members,
        ''' in the same order, as DeleteTagRequest. The service identifies the shipment through
        ''' TrackingId.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' No DataType is given, so this is written as a full xsd dateTime. The value's
        ''' DateTimeKind decides whether a local offset, a UTC marker or no zone is emitted.
        ''' </summary>
        Private shipTimestampField As Date
        
        ''' <summary>
        ''' ShipTimestamp is sent only while this is True. Otherwise the element is omitted, even if
        ''' the date was assigned.
        ''' </summary>
        Private shipTimestampFieldSpecified As Boolean
        
        Private trackingIdField As TrackingId
        
        ''' <summary>
        ''' There is no Specified flag here, so DeletionControl is always serialized. If the type is
        ''' an enum, an unset field sends its first member.
        ''' </summary>
        Private deletionControlField As DeletionControlType
        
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
        Public Property ShipTimestamp() As Date
            Get
                Return Me.shipTimestampField
            End Get
            Set
                Me.shipTimestampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipTimestampSpecified() As Boolean
            Get
                Return Me.shipTimestampFieldSpecified
            End Get
            Set
                Me.shipTimestampFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                Me.trackingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeletionControl() As DeletionControlType
            Get
                Return Me.deletionControlField
            End Get
            Set
                Me.deletionControlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShipmentReply
        
        ''' <summary>
        ''' HighestSeverity has no Specified flag. When the reply lacks the element, the field keeps
        ''' its default, which is indistinguishable from a reply that sent the first member.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        ''' <summary>
        ''' Filled from repeated Notifications elements. It may be Nothing when the reply contained
        ''' none, so test before iterating.
        ''' </summary>
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class Notification
        
        ''' <summary>
        ''' A Notification carries severity, source, code and message text. MessageParameters holds
        ''' the Id and Value pairs that accompany the message.
        ''' </summary>
        Private severityField As NotificationSeverityType
        
        Private sourceField As String
        
        Private codeField As String
        
        Private messageField As String
        
        Private localizedMessageField As String
        
        ''' <summary>
        ''' Flattened MessageParameters elements. This may be Nothing when a notification has no
        ''' parameters.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class NotificationParameter
        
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class DeleteTagRequest
        
        ''' <summary>
        ''' The authentication, client, transaction and version members appear in the same order as
        ''' in DeleteShipmentRequest. The tag is named by DispatchLocationId, DispatchDate and
        ''' ConfirmationNumber.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private dispatchLocationIdField As String
        
        ''' <summary>
        ''' DataType "date" writes only the calendar date, so any time of day in the value is
        ''' dropped on output and is not restored on read.
        ''' </summary>
        Private dispatchDateField As Date
        
        ''' <summary>
        ''' DispatchDate is written only while this is True. A Date can't be Nothing, so this flag
        ''' is the only way to leave it out.
        ''' </summary>
        Private dispatchDateFieldSpecified As Boolean
        
        Private paymentField As Payment
        
        Private confirmationNumberField As String
        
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
        Public Property DispatchLocationId() As String
            Get
                Return Me.dispatchLocationIdField
            End Get
            Set
                Me.dispatchLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property DispatchDate() As Date
            Get
                Return Me.dispatchDateField
            End Get
            Set
                Me.dispatchDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DispatchDateSpecified() As Boolean
            Get
                Return Me.dispatchDateFieldSpecified
            End Get
            Set
                Me.dispatchDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Payment() As Payment
            Get
                Return Me.paymentField
            End Get
            Set
                Me.paymentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class ProcessShipmentReply
        
        ''' <summary>
        ''' This shares the first four members with ShipmentReply and adds JobId,
        ''' CompletedShipmentDetail and ErrorLabels. HighestSeverity again has no Specified flag.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        ''' <summary>
        ''' Repeated ErrorLabels elements without a wrapper. This may be Nothing when the reply
        ''' carried none.
        ''' </summary>
        Private errorLabelsField() As ShippingDocument
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class CompletedShipmentDetail
        
        ''' <summary>
        ''' Boolean paired with UsDomesticSpecified. On its own, False can mean either "not
        ''' domestic" or "not in the reply".
        ''' </summary>
        Private usDomesticField As Boolean
        
        ''' <summary>
        ''' Set True by the serializer only when UsDomestic was present in the XML. Check it before
        ''' trusting a False in UsDomestic.
        ''' </summary>
        Private usDomesticFieldSpecified As Boolean
        
        ''' <summary>
        ''' Value-type field gated by CarrierCodeSpecified. When that flag is False, this holds the
        ''' type default rather than a reply value.
        ''' </summary>
        Private carrierCodeField As CarrierCodeType
        
        Private carrierCodeFieldSpecified As Boolean
        
        Private masterTrackingIdField As TrackingId
        
        Private serviceTypeDescriptionField As String
        
        Private packagingDescriptionField As String
        
        Private operationalDetailField As ShipmentOperationalDetail
        
        ''' <summary>
        ''' XmlArrayItem, unlike the flattened arrays, gives a wrapper AccessDetail element holding
        ''' one AccessorDetails child per item. IsNullable False makes Nothing entries be skipped
        ''' rather than written as nil.
        ''' </summary>
        Private accessDetailField() As PendingShipmentAccessorDetail
        
        Private tagDetailField As CompletedTagDetail
        
        Private smartPostDetailField As CompletedSmartPostDetail
        
        Private hazardousShipmentDetailField As CompletedHazardousShipmentDetail
        
        Private shipmentRatingField As ShipmentRating
        
        Private completedHoldAtLocationDetailField As CompletedHoldAtLocationDetail
        
        Private exportComplianceStatementField As String
        
        Private completedEtdDetailField As CompletedEtdDetail
        
        ''' <summary>
        ''' Flattened ShipmentDocuments elements in reply order. This may be Nothing, so guard
        ''' before indexing.
        ''' </summary>
        Private shipmentDocumentsField() As ShippingDocument
        
        Private associatedShipmentsField() As AssociatedShipmentDetail
        
        Private completedCodDetailField As CompletedCodDetail
        
        ''' <summary>
        ''' One CompletedPackageDetails element per package, read flat without a wrapper. This may
        ''' be Nothing when the reply listed none.
        ''' </summary>
        Private completedPackageDetailsField() As CompletedPackageDetail
        
        '''<remarks/>
        Public Property UsDomestic() As Boolean
            Get
                Return Me.usDomesticField
            End Get
            Set
                Me.usDomesticField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UsDomesticSpecified() As Boolean
            Get
                Return Me.usDomesticFieldSpecified
            End Get
            Set
                Me.usDomesticFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CarrierCode() As CarrierCodeType
            Get
                Return Me.carrierCodeField
            End Get
            Set
                Me.carrierCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CarrierCodeSpecified() As Boolean
            Get
                Return Me.carrierCodeFieldSpecified
            End Get
            Set
                Me.carrierCodeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MasterTrackingId() As TrackingId
            Get
                Return Me.masterTrackingIdField
            End Get
            Set
                Me.masterTrackingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceTypeDescription() As String
            Get
                Return Me.serviceTypeDescriptionField
            End Get
            Set
                Me.serviceTypeDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagingDescription() As String
            Get
                Return Me.packagingDescriptionField
            End Get
            Set
                Me.packagingDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OperationalDetail() As ShipmentOperationalDetail
            Get
                Return Me.operationalDetailField
            End Get
            Set
                Me.operationalDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("AccessorDetails", IsNullable:=false)>  _
        Public Property AccessDetail() As PendingShipmentAccessorDetail()
            Get
                Return Me.accessDetailField
            End Get
            Set
                Me.accessDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagDetail() As CompletedTagDetail
            Get
                Return Me.tagDetailField
            End Get
            Set
                Me.tagDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SmartPostDetail() As CompletedSmartPostDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set
                Me.smartPostDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HazardousShipmentDetail() As CompletedHazardousShipmentDetail
            Get
                Return Me.hazardousShipmentDetailField
            End Get
            Set
                Me.hazardousShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipmentRating() As ShipmentRating
            Get
                Return Me.shipmentRatingField
            End Get
            Set
                Me.shipmentRatingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedHoldAtLocationDetail() As CompletedHoldAtLocationDetail
            Get
                Return Me.completedHoldAtLocationDetailField
            End Get
            Set
                Me.completedHoldAtLocationDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExportComplianceStatement() As String
            Get
                Return Me.exportComplianceStatementField
            End Get
            Set
                Me.exportComplianceStatementField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedEtdDetail() As CompletedEtdDetail
            Get
                Return Me.completedEtdDetailField
            End Get
            Set
                Me.completedEtdDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentDocuments")>  _
        Public Property ShipmentDocuments() As ShippingDocument()
            Get
                Return Me.shipmentDocumentsField
            End Get
            Set
                Me.shipmentDocumentsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AssociatedShipments")>  _
        Public Property AssociatedShipments() As AssociatedShipmentDetail()
            Get
                Return Me.associatedShipmentsField
            End Get
            Set
                Me.associatedShipmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedCodDetail() As CompletedCodDetail
            Get
                Return Me.completedCodDetailField
            End Get
            Set
                Me.completedCodDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CompletedPackageDetails")>  _
        Public Property CompletedPackageDetails() As CompletedPackageDetail()
            Get
                Return Me.completedPackageDetailsField
            End Get
            Set
                Me.completedPackageDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShipmentOperationalDetail
        
        ''' <summary>
        ''' Every numeric, date, day and transit member here is a value type with its own Specified
        ''' flag. Read each flag before using its value, because an absent element leaves the value
        ''' at its type default.
        ''' </summary>
        Private ursaPrefixCodeField As String
        
        Private ursaSuffixCodeField As String
        
        Private originLocationIdField As String
        
        ''' <summary>
        ''' An Integer can't be Nothing. A 0 here is meaningful only when
        ''' OriginLocationNumberSpecified is True.
        ''' </summary>
        Private originLocationNumberField As Integer
        
        Private originLocationNumberFieldSpecified As Boolean
        
        Private originServiceAreaField As String
        
        Private destinationLocationIdField As String
        
        ''' <summary>
        ''' Same rule as OriginLocationNumber: a 0 is ambiguous unless
        ''' DestinationLocationNumberSpecified is True.
        ''' </summary>
        Private destinationLocationNumberField As Integer
        
        Private destinationLocationNumberFieldSpecified As Boolean
        
        Private destinationServiceAreaField As String
        
        Private destinationLocationStateOrProvinceCodeField As String
        
        ''' <summary>
        ''' DataType "date" keeps only the calendar date. DeliveryDay has its own flag, so either
        ''' one can be present without the other.
        ''' </summary>
        Private deliveryDateField As Date
        
        Private deliveryDateFieldSpecified As Boolean
        
        Private deliveryDayField As DayOfWeekType
        
        Private deliveryDayFieldSpecified As Boolean
        
        ''' <summary>
        ''' DataType "time" round-trips only the time of day. The date portion of this value carries
        ''' no information from the reply.
        ''' </summary>
        Private publishedDeliveryTimeField As Date
        
        Private publishedDeliveryTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date-only, like DeliveryDate, and gated by CommitDateSpecified. CommitDay is flagged
        ''' separately.
        ''' </summary>
        Private commitDateField As Date
        
        Private commitDateFieldSpecified As Boolean
        
        Private commitDayField As DayOfWeekType
        
        Private commitDayFieldSpecified As Boolean
        
        ''' <summary>
        ''' TransitTime, MaximumTransitTime and CustomTransitTime each have their own Specified
        ''' flag. Any subset of them may be present.
        ''' </summary>
        Private transitTimeField As TransitTimeType
        
        Private transitTimeFieldSpecified As Boolean
        
        Private maximumTransitTimeField As TransitTimeType
        
        Private maximumTransitTimeFieldSpecified As Boolean
        
        Private customTransitTimeField As TransitTimeType
        
        Private customTransitTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Without checking IneligibleForMoneyBackGuaranteeSpecified, a False here can't be told
        ''' apart from an absent element.
        ''' </summary>
        Private ineligibleForMoneyBackGuaranteeField As Boolean
        
        Private ineligibleForMoneyBackGuaranteeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Repeated DeliveryEligibilities siblings with no wrapper. This is Nothing or empty when
        ''' none were returned.
        ''' </summary>
        Private deliveryEligibilitiesField() As GroundDeliveryEligibilityType
        
        Private astraPlannedServiceLevelField As String
        
        Private astraDescriptionField As String
        
        Private postalCodeField As String
        
        Private stateOrProvinceCodeField As String
        
        Private countryCodeField As String
        
        Private airportIdField As String
        
        Private serviceCodeField As String
        
        Private packagingCodeField As String
        
        Private scacField As String
        
        '''<remarks/>
        Public Property UrsaPrefixCode() As String
            Get
                Return Me.ursaPrefixCodeField
            End Get
            Set
                Me.ursaPrefixCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UrsaSuffixCode() As String
            Get
                Return Me.ursaSuffixCodeField
            End Get
            Set
                Me.ursaSuffixCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginLocationId() As String
            Get
                Return Me.originLocationIdField
            End Get
            Set
                Me.originLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginLocationNumber() As Integer
            Get
                Return Me.originLocationNumberField
            End Get
            Set
                Me.originLocationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OriginLocationNumberSpecified() As Boolean
            Get
                Return Me.originLocationNumberFieldSpecified
            End Get
            Set
                Me.originLocationNumberFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OriginServiceArea() As String
            Get
                Return Me.originServiceAreaField
            End Get
            Set
                Me.originServiceAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationLocationId() As String
            Get
                Return Me.destinationLocationIdField
            End Get
            Set
                Me.destinationLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationLocationNumber() As Integer
            Get
                Return Me.destinationLocationNumberField
            End Get
            Set
                Me.destinationLocationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DestinationLocationNumberSpecified() As Boolean
            Get
                Return Me.destinationLocationNumberFieldSpecified
            End Get
            Set
                Me.destinationLocationNumberFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationServiceArea() As String
            Get
                Return Me.destinationServiceAreaField
            End Get
            Set
                Me.destinationServiceAreaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DestinationLocationStateOrProvinceCode() As String
            Get
                Return Me.destinationLocationStateOrProvinceCodeField
            End Get
            Set
                Me.destinationLocationStateOrProvinceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property DeliveryDate() As Date
            Get
                Return Me.deliveryDateField
            End Get
            Set
                Me.deliveryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDateSpecified() As Boolean
            Get
                Return Me.deliveryDateFieldSpecified
            End Get
            Set
                Me.deliveryDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryDay() As DayOfWeekType
            Get
                Return Me.deliveryDayField
            End Get
            Set
                Me.deliveryDayField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryDaySpecified() As Boolean
            Get
                Return Me.deliveryDayFieldSpecified
            End Get
            Set
                Me.deliveryDayFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property PublishedDeliveryTime() As Date
            Get
                Return Me.publishedDeliveryTimeField
            End Get
            Set
                Me.publishedDeliveryTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PublishedDeliveryTimeSpecified() As Boolean
            Get
                Return Me.publishedDeliveryTimeFieldSpecified
            End Get
            Set
                Me.publishedDeliveryTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property CommitDate() As Date
            Get
                Return Me.commitDateField
            End Get
            Set
                Me.commitDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommitDateSpecified() As Boolean
            Get
                Return Me.commitDateFieldSpecified
            End Get
            Set
                Me.commitDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommitDay() As DayOfWeekType
            Get
                Return Me.commitDayField
            End Get
            Set
                Me.commitDayField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CommitDaySpecified() As Boolean
            Get
                Return Me.commitDayFieldSpecified
            End Get
            Set
                Me.commitDayFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransitTime() As TransitTimeType
            Get
                Return Me.transitTimeField
            End Get
            Set
                Me.transitTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TransitTimeSpecified() As Boolean
            Get
                Return Me.transitTimeFieldSpecified
            End Get
            Set
                Me.transitTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaximumTransitTime() As TransitTimeType
            Get
                Return Me.maximumTransitTimeField
            End Get
            Set
                Me.maximumTransitTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MaximumTransitTimeSpecified() As Boolean
            Get
                Return Me.maximumTransitTimeFieldSpecified
            End Get
            Set
                Me.maximumTransitTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomTransitTime() As TransitTimeType
            Get
                Return Me.customTransitTimeField
            End Get
            Set
                Me.customTransitTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CustomTransitTimeSpecified() As Boolean
            Get
                Return Me.customTransitTimeFieldSpecified
            End Get
            Set
                Me.customTransitTimeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IneligibleForMoneyBackGuarantee() As Boolean
            Get
                Return Me.ineligibleForMoneyBackGuaranteeField
            End Get
            Set
                Me.ineligibleForMoneyBackGuaranteeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IneligibleForMoneyBackGuaranteeSpecified() As Boolean
            Get
                Return Me.ineligibleForMoneyBackGuaranteeFieldSpecified
            End Get
            Set
                Me.ineligibleForMoneyBackGuaranteeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DeliveryEligibilities")>  _
        Public Property DeliveryEligibilities() As GroundDeliveryEligibilityType()
            Get
                Return Me.deliveryEligibilitiesField
            End Get
            Set
                Me.deliveryEligibilitiesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AstraPlannedServiceLevel() As String
            Get
                Return Me.astraPlannedServiceLevelField
            End Get
            Set
                Me.astraPlannedServiceLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AstraDescription() As String
            Get
                Return Me.astraDescriptionField
            End Get
            Set
                Me.astraDescriptionField = value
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
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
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
        Public Property AirportId() As String
            Get
                Return Me.airportIdField
            End Get
            Set
                Me.airportIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceCode() As String
            Get
                Return Me.serviceCodeField
            End Get
            Set
                Me.serviceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagingCode() As String
            Get
                Return Me.packagingCodeField
            End Get
            Set
                Me.packagingCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Scac() As String
            Get
                Return Me.scacField
            End Get
            Set
                Me.scacField = value
            End Set
        End Property
    End Class
    
End Namespace
