' Holds plain data classes that the .NET XmlSerializer writes to and reads from the XML messages
' of an open-shipment web service: request and reply envelopes, plus the shipment, consolidation,
' special-service, e-mail and return details nested inside them. Each class is private fields
' behind get/set properties with no logic, so all behaviour comes from the serialization
' attributes. Callers build an object graph, set the XmlIgnore'd ...Specified flag of every enum,
' date or Boolean they want sent, and pass the graph to the serializer. Replies come back as the
' same graph, with a flag set True only when its element was present.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip

    ''' <summary>
    ''' Request message that names an open shipment by Index and lists the TrackingIds of the
    ''' packages to take out of it. Authentication, client, transaction and version come first here
    ''' and on the other request class, in the same order. XmlSerializer writes elements in the
    ''' order the properties are declared, so reordering properties changes the element sequence the
    ''' service receives.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class DeletePackagesFromOpenShipmentRequest

        ''' <summary>
        ''' Credentials block for the call. A member left as Nothing is skipped rather than written
        ''' as a nil element, because none of these reference members is marked nullable.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail

        ''' <summary>
        ''' Client identification block; like every reference-typed field here it starts as Nothing,
        ''' and nothing in the class fills it in.
        ''' </summary>
        Private clientDetailField As ClientDetail

        ''' <summary>
        ''' Transaction block, stored and serialized as its own child element when it is set.
        ''' </summary>
        Private transactionDetailField As TransactionDetail

        ''' <summary>
        ''' Version block; the class supplies no default, so a request built without setting it
        ''' carries no version element at all.
        ''' </summary>
        Private versionField As VersionId

        ''' <summary>
        ''' Index is free text that nobody checks here. An empty string is still written, as an
        ''' empty Index element, while Nothing leaves the element out entirely.
        ''' </summary>
        Private indexField As String

        ''' <summary>
        ''' Backing array for TrackingIds. With Nothing, or with a zero-length array, no TrackingIds
        ''' element appears in the XML.
        ''' </summary>
        Private trackingIdsField() As TrackingId

        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(ByVal value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(ByVal value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(ByVal value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(ByVal value As VersionId)
                Me.versionField = value
            End Set
        End Property

        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(ByVal value As String)
                Me.indexField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement with a name flattens the array: each item becomes its own TrackingIds element
        ''' directly under the request, with no wrapper. Three ids give three sibling elements, and
        ''' when reading, the serializer builds the array from however many such elements it finds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")> _
        Public Property TrackingIds() As TrackingId()
            Get
                Return Me.trackingIdsField
            End Get
            Set(ByVal value As TrackingId())
                ' Stores the caller's array reference itself, so changes the caller later makes to
                ' that array show up in what gets serialized.
                Me.trackingIdsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a modify-open-shipment results request: overall severity, individual notifications,
    ''' the completed shipment and any error labels. DebuggerStepThrough on each class makes the
    ''' debugger step over these accessors. Serializable lets runtime formatters copy the private
    ''' fields, which is separate from the XML attributes.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")> _
    Public Class GetModifyOpenShipmentResultsReply

        ''' <summary>
        ''' This enum has no ...Specified companion, so it is always written. When a reply lacks the
        ''' element, the field keeps the enum's zero value, and code cannot tell that apart from a
        ''' reply that actually sent that value.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType

        ''' <summary>
        ''' Details behind HighestSeverity; the field stays Nothing when the reply carries no
        ''' Notifications elements.
        ''' </summary>
        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Result payload of the job. It reads as Nothing when the reply omits it, so callers must
        ''' check it before walking into its members.
        ''' </summary>
        Private completedShipmentDetailField As CompletedShipmentDetail

        ''' <summary>
        ''' ShippingDocument items taken from repeated ErrorLabels elements. Nothing is the normal
        ''' state when none came back.
        ''' </summary>
        Private errorLabelsField() As ShippingDocument

        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(ByVal value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeated Notifications elements map into this array in document order. Because the
        ''' property is a plain array, a reply with no such elements leaves it Nothing rather than a
        ''' zero-length array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")> _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(ByVal value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(ByVal value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(ByVal value As VersionId)
                Me.versionField = value
            End Set
        End Property

        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set(ByVal value As CompletedShipmentDetail)
                Me.completedShipmentDetailField = value
            End Set
        End Property

        ''' <summary>
        ''' Same flattening as Notifications: each ShippingDocument is its own ErrorLabels element
        ''' with no wrapper around the group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")> _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set(ByVal value As ShippingDocument())
                Me.errorLabelsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request that identifies its target by JobId alone, after the same four header members as the
    ''' other request, and carries no shipment data. DesignerCategory "code" makes Visual Studio
    ''' open the class as code rather than in a designer view.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class GetModifyOpenShipmentResultsRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Plain text passed through unchanged. ConfirmConsolidationReply also has a JobId property
        ''' of the same type, which a caller can copy across.
        ''' </summary>
        Private jobIdField As String

        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(ByVal value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(ByVal value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(ByVal value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(ByVal value As VersionId)
                Me.versionField = value
            End Set
        End Property

        ''' <summary>
        ''' No format or length check: Nothing omits the element and an empty string sends an empty
        ''' one.
        ''' </summary>
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set(ByVal value As String)
                Me.jobIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a consolidation confirmation: severity and notifications, a JobId, the asynchronous
    ''' processing results and, when present, the completed consolidation with its shipments and
    ''' documents.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    Public Class ConfirmConsolidationReply

        ''' <summary>
        ''' Always serialized, because no HighestSeveritySpecified flag exists; an unread value
        ''' stays at the enum's zero value.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Text identifier returned by the service; it is Nothing when the reply has no JobId
        ''' element.
        ''' </summary>
        Private jobIdField As String

        ''' <summary>
        ''' Backing array for AsynchronousProcessingResults. Unlike the flattened arrays in this
        ''' file, it is read from a wrapper element.
        ''' </summary>
        Private asynchronousProcessingResultsField() As AsynchronousProcessingResultType

        Private completedConsolidationDetailField As CompletedConsolidationDetail

        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(ByVal value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Notifications")> _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(ByVal value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(ByVal value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(ByVal value As VersionId)
                Me.versionField = value
            End Set
        End Property

        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set(ByVal value As String)
                Me.jobIdField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArrayItem gives the array a wrapper element named after the property, with each entry
        ''' as an Options child. A Nothing array omits the wrapper, an empty array writes an empty
        ''' wrapper, and IsNullable False means a Nothing entry gets no child element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=False)> _
        Public Property AsynchronousProcessingResults() As AsynchronousProcessingResultType()
            Get
                Return Me.asynchronousProcessingResultsField
            End Get
            Set(ByVal value As AsynchronousProcessingResultType())
                Me.asynchronousProcessingResultsField = value
            End Set
        End Property

        ''' <summary>
        ''' The consolidation result; it is Nothing unless the reply included it.
        ''' </summary>
        Public Property CompletedConsolidationDetail() As CompletedConsolidationDetail
            Get
                Return Me.completedConsolidationDetailField
            End Get
            Set(ByVal value As CompletedConsolidationDetail)
                Me.completedConsolidationDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups a consolidation's shipments with its documents. Both arrays are flattened into
    ''' repeated sibling elements with no wrapper, and the two lists are independent of each other.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    Public Class CompletedConsolidationDetail
        ''' <summary>
        ''' One entry per ConsolidationShipments element, in document order.
        ''' </summary>
        Private consolidationShipmentsField() As ConsolidationShipment
        ''' <summary>
        ''' One entry per Documents element; an empty document set reads back as Nothing.
        ''' </summary>
        Private documentsField() As ConsolidationDocument

        <System.Xml.Serialization.XmlElementAttribute("ConsolidationShipments")> _
        Public Property ConsolidationShipments() As ConsolidationShipment()
            Get
                Return Me.consolidationShipmentsField
            End Get
            Set(ByVal value As ConsolidationShipment())
                Me.consolidationShipmentsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Documents")> _
        Public Property Documents() As ConsolidationDocument()
            Get
                Return Me.documentsField
            End Get
            Set(ByVal value As ConsolidationDocument())
                Me.documentsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Links one shipment's role in the consolidation to what was requested for it and what was
    ''' completed for it. Either of those parts may be Nothing independently.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    Public Class ConsolidationShipment

        ''' <summary>
        ''' Enum value that is written only when ShipmentRoleTypeSpecified is True. Setting the role
        ''' alone sends nothing.
        ''' </summary>
        Private shipmentRoleTypeField As ConsolidationShipmentRoleType

        ''' <summary>
        ''' Starts False. The serializer sets it True on reading only when a ShipmentRoleType
        ''' element was present.
        ''' </summary>
        Private shipmentRoleTypeFieldSpecified As Boolean

        Private requestedShipmentField As RequestedShipment

        Private completedShipmentDetailField As CompletedShipmentDetail

        Public Property ShipmentRoleType() As ConsolidationShipmentRoleType
            Get
                Return Me.shipmentRoleTypeField
            End Get
            Set(ByVal value As ConsolidationShipmentRoleType)
                Me.shipmentRoleTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' ShipmentRoleType through the "Specified" suffix, so renaming either property breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ShipmentRoleTypeSpecified() As Boolean
            Get
                Return Me.shipmentRoleTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.shipmentRoleTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The shipment as requested, reusing the same RequestedShipment type that describes a
        ''' normal request.
        ''' </summary>
        Public Property RequestedShipment() As RequestedShipment
            Get
                Return Me.requestedShipmentField
            End Get
            Set(ByVal value As RequestedShipment)
                Me.requestedShipmentField = value
            End Set
        End Property

        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set(ByVal value As CompletedShipmentDetail)
                Me.completedShipmentDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Full description of one requested shipment: timing, service and packaging choices, parties,
    ''' payment, special services, customs, labels, rating options and package line items. Six
    ''' value-type members have ...Specified partners: ShipTimestamp, DropoffType, ServiceType,
    ''' PackagingType, BlockInsightVisibility and EdtRequestType. Each of them is silently dropped
    ''' from the XML unless its flag is True. The setters use VB's implicit value parameter, which
    ''' behaves like the explicit ByVal form used in the other classes.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    Public Class RequestedShipment
        
        ''' <summary>
        ''' Date is a value type that defaults to Date.MinValue. Without ShipTimestampSpecified
        ''' nothing is sent. With the flag, the value is written as an XML dateTime, and its Kind
        ''' decides the suffix: Utc adds Z, Local adds the machine's offset, and Unspecified adds
        ''' none.
        ''' </summary>
        Private shipTimestampField As Date
        
        ''' <summary>
        ''' Must be set True alongside ShipTimestamp, otherwise the timestamp is not part of the
        ''' request.
        ''' </summary>
        Private shipTimestampFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum whose zero value is indistinguishable from "not chosen" in code;
        ''' DropoffTypeSpecified decides whether it is sent.
        ''' </summary>
        Private dropoffTypeField As DropoffType
        
        Private dropoffTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pattern: assigning a ServiceType has no effect on the XML until
        ''' ServiceTypeSpecified is True.
        ''' </summary>
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written only when PackagingTypeSpecified is True.
        ''' </summary>
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference member, so it appears whenever it is non-Nothing, even if its own inner flag
        ''' is unset.
        ''' </summary>
        Private manifestDetailField As ShipmentManifestDetail
        
        Private totalWeightField As Weight
        
        Private totalInsuredValueField As Money
        
        Private totalDimensionsField As Dimensions
        
        ''' <summary>
        ''' Free text with no format check in this class; Nothing omits the element.
        ''' </summary>
        Private preferredCurrencyField As String
        
        Private shipperField As Party
        
        Private recipientField As Party
        
        ''' <summary>
        ''' Kept as a string rather than a number, so leading zeros survive the round trip.
        ''' </summary>
        Private recipientLocationNumberField As String
        
        Private originField As ContactAndAddress
        
        Private soldToField As Party
        
        Private shippingChargesPaymentField As Payment
        
        Private specialServicesRequestedField As ShipmentSpecialServicesRequested
        
        ''' <summary>
        ''' Backing array for ProcessingOptionsRequested, which serializes inside a wrapper rather
        ''' than flattened.
        ''' </summary>
        Private processingOptionsRequestedField() As ShipmentProcessingOptionType
        
        Private expressFreightDetailField As ExpressFreightDetail
        
        Private freightShipmentDetailField As FreightShipmentDetail
        
        ''' <summary>
        ''' Optional consolidation data; reference members like this need no Specified flag because
        ''' Nothing already means absent.
        ''' </summary>
        Private consolidationDetailField As ShipmentConsolidationDetail
        
        Private deliveryInstructionsField As String
        
        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail
        
        Private customsClearanceDetailField As CustomsClearanceDetail
        
        Private pickupDetailField As PickupDetail
        
        Private smartPostDetailField As SmartPostShipmentDetail
        
        ''' <summary>
        ''' False is both the default and a meaningful value, so only
        ''' BlockInsightVisibilitySpecified separates "send False" from "send nothing".
        ''' </summary>
        Private blockInsightVisibilityField As Boolean
        
        Private blockInsightVisibilityFieldSpecified As Boolean
        
        Private labelSpecificationField As LabelSpecification
        
        Private shippingDocumentSpecificationField As ShippingDocumentSpecification
        
        ''' <summary>
        ''' Backing array for RateRequestTypes, flattened into repeated elements.
        ''' </summary>
        Private rateRequestTypesField() As RateRequestType
        
        Private edtRequestTypeField As EdtRequestType
        
        ''' <summary>
        ''' Written only when EdtRequestTypeSpecified is True.
        ''' </summary>
        Private edtRequestTypeFieldSpecified As Boolean
        
        Private masterTrackingIdField As TrackingId
        
        ''' <summary>
        ''' Kept as text because the XML type is nonNegativeInteger, which XmlSerializer maps to
        ''' String. The setter accepts any string, for example "3" for three packages.
        ''' </summary>
        Private packageCountField As String
        
        ''' <summary>
        ''' Backing array for ConfigurationData, written inside a wrapper element.
        ''' </summary>
        Private configurationDataField() As DangerousGoodsDetail
        
        Private requestedPackageLineItemsField() As RequestedPackageLineItem
        
        Public Property ShipTimestamp() As Date
            Get
                Return Me.shipTimestampField
            End Get
            Set
                Me.shipTimestampField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden from the XML by XmlIgnore and matched to ShipTimestamp by its name suffix.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipTimestampSpecified() As Boolean
            Get
                Return Me.shipTimestampFieldSpecified
            End Get
            Set
                Me.shipTimestampFieldSpecified = value
            End Set
        End Property
        
        Public Property DropoffType() As DropoffType
            Get
                Return Me.dropoffTypeField
            End Get
            Set
                Me.dropoffTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing rule: it controls DropoffType's element and is set by the serializer when
        ''' reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DropoffTypeSpecified() As Boolean
            Get
                Return Me.dropoffTypeFieldSpecified
            End Get
            Set
                Me.dropoffTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether ServiceType is written; it is False on a newly built object.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether PackagingType is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property ManifestDetail() As ShipmentManifestDetail
            Get
                Return Me.manifestDetailField
            End Get
            Set
                Me.manifestDetailField = value
            End Set
        End Property
        
        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set
                Me.totalWeightField = value
            End Set
        End Property
        
        Public Property TotalInsuredValue() As Money
            Get
                Return Me.totalInsuredValueField
            End Get
            Set
                Me.totalInsuredValueField = value
            End Set
        End Property
        
        Public Property TotalDimensions() As Dimensions
            Get
                Return Me.totalDimensionsField
            End Get
            Set
                Me.totalDimensionsField = value
            End Set
        End Property
        
        Public Property PreferredCurrency() As String
            Get
                Return Me.preferredCurrencyField
            End Get
            Set
                Me.preferredCurrencyField = value
            End Set
        End Property
        
        Public Property Shipper() As Party
            Get
                Return Me.shipperField
            End Get
            Set
                Me.shipperField = value
            End Set
        End Property
        
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        Public Property RecipientLocationNumber() As String
            Get
                Return Me.recipientLocationNumberField
            End Get
            Set
                Me.recipientLocationNumberField = value
            End Set
        End Property
        
        Public Property Origin() As ContactAndAddress
            Get
                Return Me.originField
            End Get
            Set
                Me.originField = value
            End Set
        End Property
        
        Public Property SoldTo() As Party
            Get
                Return Me.soldToField
            End Get
            Set
                Me.soldToField = value
            End Set
        End Property
        
        Public Property ShippingChargesPayment() As Payment
            Get
                Return Me.shippingChargesPaymentField
            End Get
            Set
                Me.shippingChargesPaymentField = value
            End Set
        End Property
        
        Public Property SpecialServicesRequested() As ShipmentSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes a ProcessingOptionsRequested wrapper holding one Options child per entry. Nothing
        ''' entries are skipped because IsNullable is False. A two-entry array with one Nothing
        ''' therefore yields one child.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property ProcessingOptionsRequested() As ShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsRequestedField
            End Get
            Set
                Me.processingOptionsRequestedField = value
            End Set
        End Property
        
        Public Property ExpressFreightDetail() As ExpressFreightDetail
            Get
                Return Me.expressFreightDetailField
            End Get
            Set
                Me.expressFreightDetailField = value
            End Set
        End Property
        
        Public Property FreightShipmentDetail() As FreightShipmentDetail
            Get
                Return Me.freightShipmentDetailField
            End Get
            Set
                Me.freightShipmentDetailField = value
            End Set
        End Property
        
        Public Property ConsolidationDetail() As ShipmentConsolidationDetail
            Get
                Return Me.consolidationDetailField
            End Get
            Set
                Me.consolidationDetailField = value
            End Set
        End Property
        
        Public Property DeliveryInstructions() As String
            Get
                Return Me.deliveryInstructionsField
            End Get
            Set
                Me.deliveryInstructionsField = value
            End Set
        End Property
        
        Public Property VariableHandlingChargeDetail() As VariableHandlingChargeDetail
            Get
                Return Me.variableHandlingChargeDetailField
            End Get
            Set
                Me.variableHandlingChargeDetailField = value
            End Set
        End Property
        
        Public Property CustomsClearanceDetail() As CustomsClearanceDetail
            Get
                Return Me.customsClearanceDetailField
            End Get
            Set
                Me.customsClearanceDetailField = value
            End Set
        End Property
        
        Public Property PickupDetail() As PickupDetail
            Get
                Return Me.pickupDetailField
            End Get
            Set
                Me.pickupDetailField = value
            End Set
        End Property
        
        Public Property SmartPostDetail() As SmartPostShipmentDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set
                Me.smartPostDetailField = value
            End Set
        End Property
        
        Public Property BlockInsightVisibility() As Boolean
            Get
                Return Me.blockInsightVisibilityField
            End Get
            Set
                Me.blockInsightVisibilityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether BlockInsightVisibility is written; it is set True on reading only when
        ''' the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BlockInsightVisibilitySpecified() As Boolean
            Get
                Return Me.blockInsightVisibilityFieldSpecified
            End Get
            Set
                Me.blockInsightVisibilityFieldSpecified = value
            End Set
        End Property
        
        Public Property LabelSpecification() As LabelSpecification
            Get
                Return Me.labelSpecificationField
            End Get
            Set
                Me.labelSpecificationField = value
            End Set
        End Property
        
        Public Property ShippingDocumentSpecification() As ShippingDocumentSpecification
            Get
                Return Me.shippingDocumentSpecificationField
            End Get
            Set
                Me.shippingDocumentSpecificationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each RateRequestType becomes its own RateRequestTypes sibling element, so two rate types
        ''' give two elements with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RateRequestTypes")>  _
        Public Property RateRequestTypes() As RateRequestType()
            Get
                Return Me.rateRequestTypesField
            End Get
            Set
                Me.rateRequestTypesField = value
            End Set
        End Property
        
        Public Property EdtRequestType() As EdtRequestType
            Get
                Return Me.edtRequestTypeField
            End Get
            Set
                Me.edtRequestTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether EdtRequestType is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EdtRequestTypeSpecified() As Boolean
            Get
                Return Me.edtRequestTypeFieldSpecified
            End Get
            Set
                Me.edtRequestTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property MasterTrackingId() As TrackingId
            Get
                Return Me.masterTrackingIdField
            End Get
            Set
                Me.masterTrackingIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType marks the element as nonNegativeInteger in the schema while the .NET type stays
        ''' String, so PackageCount("12") is written as the text 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set
                Me.packageCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes a ConfigurationData wrapper whose children are named
        ''' DangerousGoodsPackageConfigurations, one per DangerousGoodsDetail item; Nothing items
        ''' are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("DangerousGoodsPackageConfigurations", IsNullable:=false)>  _
        Public Property ConfigurationData() As DangerousGoodsDetail()
            Get
                Return Me.configurationDataField
            End Get
            Set
                Me.configurationDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Line items are flattened: each RequestedPackageLineItem becomes a sibling
        ''' RequestedPackageLineItems element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RequestedPackageLineItems")>  _
        Public Property RequestedPackageLineItems() As RequestedPackageLineItem()
            Get
                Return Me.requestedPackageLineItemsField
            End Get
            Set
                Me.requestedPackageLineItemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds only a manifest reference type and its flag. An instance whose flag is left False
    ''' still serializes, but as an empty ManifestDetail element.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")> _
    Public Class ShipmentManifestDetail

        ''' <summary>
        ''' Enum value sent only when ManifestReferenceTypeSpecified is True.
        ''' </summary>
        Private manifestReferenceTypeField As CustomerReferenceType

        Private manifestReferenceTypeFieldSpecified As Boolean

        Public Property ManifestReferenceType() As CustomerReferenceType
            Get
                Return Me.manifestReferenceTypeField
            End Get
            Set(ByVal value As CustomerReferenceType)
                Me.manifestReferenceTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Pairs with ManifestReferenceType through the Specified suffix and is kept out of the XML
        ''' itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ManifestReferenceTypeSpecified() As Boolean
            Get
                Return Me.manifestReferenceTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.manifestReferenceTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Lists the special service types wanted, plus one optional detail object per service. The
    ''' members are independent, so nothing here ties a listed type to its detail object being set,
    ''' or the reverse.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")> _
    Public Class ShipmentSpecialServicesRequested

        ''' <summary>
        ''' Backing array for SpecialServiceTypes; zero entries and Nothing both produce no
        ''' elements.
        ''' </summary>
        Private specialServiceTypesField() As ShipmentSpecialServiceType

        Private codDetailField As CodDetail

        Private deliveryOnInvoiceAcceptanceDetailField As DeliveryOnInvoiceAcceptanceDetail

        Private holdAtLocationDetailField As HoldAtLocationDetail

        Private eMailNotificationDetailField As EMailNotificationDetail

        Private returnShipmentDetailField As ReturnShipmentDetail

        Private pendingShipmentDetailField As PendingShipmentDetail

        Private internationalControlledExportDetailField As InternationalControlledExportDetail

        Private internationalTrafficInArmsRegulationsDetailField As InternationalTrafficInArmsRegulationsDetail

        Private shipmentDryIceDetailField As ShipmentDryIceDetail

        Private homeDeliveryPremiumDetailField As HomeDeliveryPremiumDetail

        Private freightGuaranteeDetailField As FreightGuaranteeDetail

        Private etdDetailField As EtdDetail

        Private customDeliveryWindowDetailField As CustomDeliveryWindowDetail

        ''' <summary>
        ''' Each ShipmentSpecialServiceType is written as its own SpecialServiceTypes element
        ''' directly under this object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")> _
        Public Property SpecialServiceTypes() As ShipmentSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set(ByVal value As ShipmentSpecialServiceType())
                Me.specialServiceTypesField = value
            End Set
        End Property

        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set(ByVal value As CodDetail)
                Me.codDetailField = value
            End Set
        End Property

        Public Property DeliveryOnInvoiceAcceptanceDetail() As DeliveryOnInvoiceAcceptanceDetail
            Get
                Return Me.deliveryOnInvoiceAcceptanceDetailField
            End Get
            Set(ByVal value As DeliveryOnInvoiceAcceptanceDetail)
                Me.deliveryOnInvoiceAcceptanceDetailField = value
            End Set
        End Property

        Public Property HoldAtLocationDetail() As HoldAtLocationDetail
            Get
                Return Me.holdAtLocationDetailField
            End Get
            Set(ByVal value As HoldAtLocationDetail)
                Me.holdAtLocationDetailField = value
            End Set
        End Property

        Public Property EMailNotificationDetail() As EMailNotificationDetail
            Get
                Return Me.eMailNotificationDetailField
            End Get
            Set(ByVal value As EMailNotificationDetail)
                Me.eMailNotificationDetailField = value
            End Set
        End Property

        Public Property ReturnShipmentDetail() As ReturnShipmentDetail
            Get
                Return Me.returnShipmentDetailField
            End Get
            Set(ByVal value As ReturnShipmentDetail)
                Me.returnShipmentDetailField = value
            End Set
        End Property

        Public Property PendingShipmentDetail() As PendingShipmentDetail
            Get
                Return Me.pendingShipmentDetailField
            End Get
            Set(ByVal value As PendingShipmentDetail)
                Me.pendingShipmentDetailField = value
            End Set
        End Property

        Public Property InternationalControlledExportDetail() As InternationalControlledExportDetail
            Get
                Return Me.internationalControlledExportDetailField
            End Get
            Set(ByVal value As InternationalControlledExportDetail)
                Me.internationalControlledExportDetailField = value
            End Set
        End Property

        Public Property InternationalTrafficInArmsRegulationsDetail() As InternationalTrafficInArmsRegulationsDetail
            Get
                Return Me.internationalTrafficInArmsRegulationsDetailField
            End Get
            Set(ByVal value As InternationalTrafficInArmsRegulationsDetail)
                Me.internationalTrafficInArmsRegulationsDetailField = value
            End Set
        End Property

        Public Property ShipmentDryIceDetail() As ShipmentDryIceDetail
            Get
                Return Me.shipmentDryIceDetailField
            End Get
            Set(ByVal value As ShipmentDryIceDetail)
                Me.shipmentDryIceDetailField = value
            End Set
        End Property

        Public Property HomeDeliveryPremiumDetail() As HomeDeliveryPremiumDetail
            Get
                Return Me.homeDeliveryPremiumDetailField
            End Get
            Set(ByVal value As HomeDeliveryPremiumDetail)
                Me.homeDeliveryPremiumDetailField = value
            End Set
        End Property

        Public Property FreightGuaranteeDetail() As FreightGuaranteeDetail
            Get
                Return Me.freightGuaranteeDetailField
            End Get
            Set(ByVal value As FreightGuaranteeDetail)
                Me.freightGuaranteeDetailField = value
            End Set
        End Property

        Public Property EtdDetail() As EtdDetail
            Get
                Return Me.etdDetailField
            End Get
            Set(ByVal value As EtdDetail)
                Me.etdDetailField = value
            End Set
        End Property

        Public Property CustomDeliveryWindowDetail() As CustomDeliveryWindowDetail
            Get
                Return Me.customDeliveryWindowDetailField
            End Get
            Set(ByVal value As CustomDeliveryWindowDetail)
                Me.customDeliveryWindowDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Detail for this special service: a recipient party and a tracking id, each optional and each
    ''' written only when non-Nothing.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")> _
    Public Class DeliveryOnInvoiceAcceptanceDetail

        Private recipientField As Party

        Private trackingIdField As TrackingId

        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set(ByVal value As Party)
                Me.recipientField = value
            End Set
        End Property

        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(ByVal value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Contact data for the hold location, plus a location type guarded by its own Specified flag.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9")> _
    Public Class HoldAtLocationDetail

        ''' <summary>
        ''' Free-text phone number; no format is enforced here.
        ''' </summary>
        Private phoneNumberField As String

        Private locationContactAndAddressField As ContactAndAddress

        ''' <summary>
        ''' Enum sent only when LocationTypeSpecified is True.
        ''' </summary>
        Private locationTypeField As FedExLocationType

        Private locationTypeFieldSpecified As Boolean

        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set(ByVal value As String)
                Me.phoneNumberField = value
            End Set
        End Property

        Public Property LocationContactAndAddress() As ContactAndAddress
            Get
                Return Me.locationContactAndAddressField
            End Get
            Set(ByVal value As ContactAndAddress)
                Me.locationContactAndAddressField = value
            End Set
        End Property

        Public Property LocationType() As FedExLocationType
            Get
                Return Me.locationTypeField
            End Get
            Set(ByVal value As FedExLocationType)
                Me.locationTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept out of the XML; it decides whether LocationType is written and records whether it
        ''' was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property LocationTypeSpecified() As Boolean
            Get
                Return Me.locationTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.locationTypeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' E-mail notification settings: an optional aggregation mode, a personal message and a
    ''' flattened list of recipients.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0")> _
    Public Class EMailNotificationDetail

        ''' <summary>
        ''' Enum sent only when AggregationTypeSpecified is True.
        ''' </summary>
        Private aggregationTypeField As EMailNotificationAggregationType

        Private aggregationTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Text included as given; an empty string still produces an empty element.
        ''' </summary>
        Private personalMessageField As String

        Private recipientsField() As EMailNotificationRecipient

        Public Property AggregationType() As EMailNotificationAggregationType
            Get
                Return Me.aggregationTypeField
            End Get
            Set(ByVal value As EMailNotificationAggregationType)
                Me.aggregationTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AggregationTypeSpecified() As Boolean
            Get
                Return Me.aggregationTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aggregationTypeFieldSpecified = value
            End Set
        End Property

        Public Property PersonalMessage() As String
            Get
                Return Me.personalMessageField
            End Get
            Set(ByVal value As String)
                Me.personalMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' Each recipient becomes a Recipients element with no wrapper, so two recipients give two
        ''' sibling elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Recipients")> _
        Public Property Recipients() As EMailNotificationRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set(ByVal value As EMailNotificationRecipient())
                Me.recipientsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One e-mail target: its type, address, requested events, format and localization. The type
    ''' and the format each need their own Specified flag set before they are sent.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class EMailNotificationRecipient

        ''' <summary>
        ''' Enum sent only when EMailNotificationRecipientTypeSpecified is True.
        ''' </summary>
        Private eMailNotificationRecipientTypeField As EMailNotificationRecipientType

        Private eMailNotificationRecipientTypeFieldSpecified As Boolean

        ''' <summary>
        ''' Address text with no validation in this class.
        ''' </summary>
        Private eMailAddressField As String

        ''' <summary>
        ''' Backing array for NotificationEventsRequested.
        ''' </summary>
        Private notificationEventsRequestedField() As EMailNotificationEventType

        ''' <summary>
        ''' Enum sent only when FormatSpecified is True.
        ''' </summary>
        Private formatField As EMailNotificationFormatType

        Private formatFieldSpecified As Boolean

        Private localizationField As Localization

        Public Property EMailNotificationRecipientType() As EMailNotificationRecipientType
            Get
                Return Me.eMailNotificationRecipientTypeField
            End Get
            Set(ByVal value As EMailNotificationRecipientType)
                Me.eMailNotificationRecipientTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property EMailNotificationRecipientTypeSpecified() As Boolean
            Get
                Return Me.eMailNotificationRecipientTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.eMailNotificationRecipientTypeFieldSpecified = value
            End Set
        End Property

        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set(ByVal value As String)
                Me.eMailAddressField = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened: each event type becomes its own NotificationEventsRequested element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NotificationEventsRequested")> _
        Public Property NotificationEventsRequested() As EMailNotificationEventType()
            Get
                Return Me.notificationEventsRequestedField
            End Get
            Set(ByVal value As EMailNotificationEventType())
                Me.notificationEventsRequestedField = value
            End Set
        End Property

        Public Property Format() As EMailNotificationFormatType
            Get
                Return Me.formatField
            End Get
            Set(ByVal value As EMailNotificationFormatType)
                Me.formatField = value
            End Set
        End Property

        ''' <summary>
        ''' Decides whether Format is written; it is False by default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property FormatSpecified() As Boolean
            Get
                Return Me.formatFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.formatFieldSpecified = value
            End Set
        End Property

        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set(ByVal value As Localization)
                Me.localizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Return-shipment settings: an optional return type plus Rma, e-mail and association details,
    ''' each of which is written only when it is set.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class ReturnShipmentDetail

        ''' <summary>
        ''' Enum sent only when ReturnTypeSpecified is True.
        ''' </summary>
        Private returnTypeField As ReturnType

        Private returnTypeFieldSpecified As Boolean

        Private rmaField As Rma

        Private returnEMailDetailField As ReturnEMailDetail

        Private returnAssociationField As ReturnAssociationDetail

        Public Property ReturnType() As ReturnType
            Get
                Return Me.returnTypeField
            End Get
            Set(ByVal value As ReturnType)
                Me.returnTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept out of the XML and paired with ReturnType by its name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ReturnTypeSpecified() As Boolean
            Get
                Return Me.returnTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.returnTypeFieldSpecified = value
            End Set
        End Property

        Public Property Rma() As Rma
            Get
                Return Me.rmaField
            End Get
            Set(ByVal value As Rma)
                Me.rmaField = value
            End Set
        End Property

        Public Property ReturnEMailDetail() As ReturnEMailDetail
            Get
                Return Me.returnEMailDetailField
            End Get
            Set(ByVal value As ReturnEMailDetail)
                Me.returnEMailDetailField = value
            End Set
        End Property

        Public Property ReturnAssociation() As ReturnAssociationDetail
            Get
                Return Me.returnAssociationField
            End Get
            Set(ByVal value As ReturnAssociationDetail)
                Me.returnAssociationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a single Reason string. An Rma instance with Reason left Nothing still produces an
    ''' empty Rma element.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Rma

        Private reasonField As String

        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set(ByVal value As String)
                Me.reasonField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' E-mail return details: a merchant phone number and the special services the return allows,
    ''' as a flattened list.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fedex.com/ws/openship/v9"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class ReturnEMailDetail

        Private merchantPhoneNumberField As String

        Private allowedSpecialServicesField() As ReturnEMailAllowedSpecialServiceType

        Public Property MerchantPhoneNumber() As String
            Get
                Return Me.merchantPhoneNumberField
            End Get
            Set(ByVal value As String)
                Me.merchantPhoneNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Each allowed service type is written as a separate AllowedSpecialServices element;
        ''' Nothing writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AllowedSpecialServices")> _
        Public Property AllowedSpecialServices() As ReturnEMailAllowedSpecialServiceType()
            Get
                Return Me.allowedSpecialServicesField
            End Get
            Set(ByVal value As ReturnEMailAllowedSpecialServiceType())
                Me.allowedSpecialServicesField = value
            End Set
        End Property
    End Class

End Namespace
