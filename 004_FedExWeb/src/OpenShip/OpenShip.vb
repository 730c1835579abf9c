' Defines data classes for XmlSerializer that model consolidation and open-shipment request and
' reply messages. The request types bundle authentication, client, transaction and version headers
' with an operation body, and the reply types carry a highest severity, a notification list and
' the same headers. Each class is a set of fields behind plain get/set properties with no
' validation, so every rule about what reaches the XML comes from the serialization attributes.
' Optional value-typed members are paired with a Boolean XxxSpecified property that decides
' whether the element is written, and arrays marked XmlElement become repeated sibling elements.
Namespace OpenShip
   ''' <summary>
   ''' Request that pairs the common header objects with a ConsolidationKey and a
   ''' RequestedConsolidation. Every member is a reference type, so a property left Nothing is
   ''' absent from the XML rather than sent empty. RetrieveConsolidationReply exposes the same
   ''' RequestedConsolidation type, so an instance read from that reply can be assigned here without
   ''' conversion. DebuggerStepThrough makes the debugger skip these accessors, so breakpoints
   ''' belong in the calling code.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class ModifyConsolidationRequest

      ''' <summary>
      ''' The serializer writes elements in the order the properties are declared, so this header
      ''' comes first; moving properties around can change the element order the receiver sees.
      ''' </summary>
      Private webAuthenticationDetailField As WebAuthenticationDetail

      ''' <summary>
      ''' Starts as Nothing because no constructor here creates it. If a caller forgets to assign
      ''' it, the XML simply lacks this element instead of raising an error.
      ''' </summary>
      Private clientDetailField As ClientDetail

      Private transactionDetailField As TransactionDetail

      ''' <summary>
      ''' The field starts as Nothing even though VersionId has a defaulting constructor. The
      ''' request carries those defaults only after a caller assigns New VersionId().
      ''' </summary>
      Private versionField As VersionId

      ''' <summary>
      ''' This class only holds the ConsolidationKey reference and does not check that it agrees
      ''' with RequestedConsolidation.
      ''' </summary>
      Private consolidationKeyField As ConsolidationKey

      ''' <summary>
      ''' The setter stores the reference it is given, so later changes made through the caller's
      ''' reference show up in the next serialization of this request.
      ''' </summary>
      Private requestedConsolidationField As RequestedConsolidation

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

      Public Property ConsolidationKey() As ConsolidationKey
         Get
            Return Me.consolidationKeyField
         End Get
         Set(ByVal value As ConsolidationKey)
            Me.consolidationKeyField = value
         End Set
      End Property

      Public Property RequestedConsolidation() As RequestedConsolidation
         Get
            Return Me.requestedConsolidationField
         End Get
         Set(ByVal value As RequestedConsolidation)
            Me.requestedConsolidationField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Groups two credentials of the same type. Either may be left Nothing, in which case only the
   ''' other is written; the class does not require both.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class WebAuthenticationDetail

      ''' <summary>
      ''' ParentCredential and UserCredential are independent references. Assigning one
      ''' WebAuthenticationCredential to both writes its Key and Password twice, because
      ''' XmlSerializer does not preserve shared references.
      ''' </summary>
      Private parentCredentialField As WebAuthenticationCredential

      Private userCredentialField As WebAuthenticationCredential

      Public Property ParentCredential() As WebAuthenticationCredential
         Get
            Return Me.parentCredentialField
         End Get
         Set(ByVal value As WebAuthenticationCredential)
            Me.parentCredentialField = value
         End Set
      End Property

      Public Property UserCredential() As WebAuthenticationCredential
         Get
            Return Me.userCredentialField
         End Get
         Set(ByVal value As WebAuthenticationCredential)
            Me.userCredentialField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Key and Password are plain string properties, so they appear as ordinary element text in the
   ''' serialized XML. The Serializable attribute also lets runtime serializers include them in
   ''' their output.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class WebAuthenticationCredential

      ''' <summary>
      ''' An empty string still produces an empty element, whereas Nothing leaves the element out,
      ''' so the two are not interchangeable when building the message.
      ''' </summary>
      Private keyField As String

      Private passwordField As String

      Public Property Key() As String
         Get
            Return Me.keyField
         End Get
         Set(ByVal value As String)
            Me.keyField = value
         End Set
      End Property

      Public Property Password() As String
         Get
            Return Me.passwordField
         End Get
         Set(ByVal value As String)
            Me.passwordField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Reply whose only members are status and header data; the outcome is read from HighestSeverity
   ''' and Notifications because there is no body member.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class DeleteOpenShipmentReply

      ''' <summary>
      ''' This enum has no Specified partner, so it is always written on output. When it is absent
      ''' from incoming XML it keeps the enum's zero value, and nothing signals that it was missing.
      ''' </summary>
      Private highestSeverityField As NotificationSeverityType

      ''' <summary>
      ''' Stays Nothing until it is assigned, and it can still be Nothing after reading a reply that
      ''' has no Notifications elements, so check for Nothing before looping.
      ''' </summary>
      Private notificationsField() As Notification

      Private transactionDetailField As TransactionDetail

      Private versionField As VersionId

      Public Property HighestSeverity() As NotificationSeverityType
         Get
            Return Me.highestSeverityField
         End Get
         Set(ByVal value As NotificationSeverityType)
            Me.highestSeverityField = value
         End Set
      End Property

      ''' <summary>
      ''' XmlElement makes each Notification its own Notifications element directly under the reply,
      ''' with no wrapping list element. A reply with three notices yields three sibling elements
      ''' and a three-item array.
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
   End Class

   ''' <summary>
   ''' One status message. Its members are independent, so code reading a Notification should expect
   ''' any string to be Nothing and Severity to be unset, as reported by SeveritySpecified.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class Notification

      Private severityField As NotificationSeverityType

      ''' <summary>
      ''' On deserialization XmlSerializer sets this flag to True when a Severity element was read.
      ''' False means the notice carried no severity and Severity holds only the enum's zero value.
      ''' </summary>
      Private severityFieldSpecified As Boolean

      Private sourceField As String

      Private codeField As String

      Private messageField As String

      Private localizedMessageField As String

      ''' <summary>
      ''' MessageParameters are a repeated element list like Notifications, and the array keeps the
      ''' order of the elements in the XML.
      ''' </summary>
      Private messageParametersField() As NotificationParameter

      Public Property Severity() As NotificationSeverityType
         Get
            Return Me.severityField
         End Get
         Set(ByVal value As NotificationSeverityType)
            Me.severityField = value
         End Set
      End Property

      ''' <summary>
      ''' XmlIgnore keeps the flag itself out of the XML, while the serializer still finds it
      ''' through the SeveritySpecified naming pattern. Renaming either Severity or this property
      ''' breaks that pairing without any compile error.
      ''' </summary>
      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property SeveritySpecified() As Boolean
         Get
            Return Me.severityFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.severityFieldSpecified = value
         End Set
      End Property

      Public Property Source() As String
         Get
            Return Me.sourceField
         End Get
         Set(ByVal value As String)
            Me.sourceField = value
         End Set
      End Property

      Public Property Code() As String
         Get
            Return Me.codeField
         End Get
         Set(ByVal value As String)
            Me.codeField = value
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

      Public Property LocalizedMessage() As String
         Get
            Return Me.localizedMessageField
         End Get
         Set(ByVal value As String)
            Me.localizedMessageField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute("MessageParameters")> _
      Public Property MessageParameters() As NotificationParameter()
         Get
            Return Me.messageParametersField
         End Get
         Set(ByVal value As NotificationParameter())
            Me.messageParametersField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' SerializableAttribute enables runtime serializers, which copy the private fields, whereas
   ''' XmlSerializer uses the public properties. Renaming a backing field therefore changes that
   ''' runtime format but not the XML.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class NotificationParameter

      Private idField As String

      Private valueField As String

      Public Property Id() As String
         Get
            Return Me.idField
         End Get
         Set(ByVal value As String)
            Me.idField = value
         End Set
      End Property

      ''' <summary>
      ''' Inside this setter, value names the parameter rather than the property, because VB is not
      ''' case-sensitive and the parameter is the closer scope. That is why the field is reached
      ''' through Me.valueField.
      ''' </summary>
      Public Property Value() As String
         Get
            Return Me.valueField
         End Get
         Set(ByVal value As String)
            Me.valueField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Header shared by requests and replies. CustomerTransactionId is a free string and
   ''' Localization a separate object, and each is omitted from the XML when Nothing.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class TransactionDetail

      Private customerTransactionIdField As String

      ''' <summary>
      ''' This is distinct from ClientDetail.Localization even though both use the same class.
      ''' Assigning one instance to both writes two identical copies rather than a reference.
      ''' </summary>
      Private localizationField As Localization

      Public Property CustomerTransactionId() As String
         Get
            Return Me.customerTransactionIdField
         End Get
         Set(ByVal value As String)
            Me.customerTransactionIdField = value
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
   ''' Two string codes with no format checks; LanguageCode and LocaleCode are written exactly as
   ''' set.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class Localization

      Private languageCodeField As String

      Private localeCodeField As String

      Public Property LanguageCode() As String
         Get
            Return Me.languageCodeField
         End Get
         Set(ByVal value As String)
            Me.languageCodeField = value
         End Set
      End Property

      Public Property LocaleCode() As String
         Get
            Return Me.localeCodeField
         End Get
         Set(ByVal value As String)
            Me.localeCodeField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Version header whose constructor pre-fills defaults, so a freshly created instance can be
   ''' sent without setting any property.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class VersionId

      Private serviceIdField As String

      ''' <summary>
      ''' Major, Intermediate and Minor are Integer values with no Specified flags. All three are
      ''' always written, zeros included, and this class gives no way to omit one.
      ''' </summary>
      Private majorField As Integer

      Private intermediateField As Integer

      Private minorField As Integer

      ''' <summary>
      ''' XmlSerializer calls this constructor before reading an incoming VersionId, so any value
      ''' the XML omits keeps these defaults instead of falling to zero or Nothing. For example,
      ''' incoming XML with only Major 7 yields ServiceId "ship", Major 7, Intermediate 0 and Minor
      ''' 0.
      ''' </summary>
      Public Sub New()
         MyBase.New()
         ' A caller can still set ServiceId to Nothing, which drops the ServiceId element from the
         ' output while the three numbers remain.
         Me.serviceIdField = "ship"
         ' Changing these defaults affects every VersionId created without explicit values, in
         ' outgoing requests and in parsed replies alike.
         Me.majorField = 9
         Me.intermediateField = 0
         Me.minorField = 0
      End Sub

      Public Property ServiceId() As String
         Get
            Return Me.serviceIdField
         End Get
         Set(ByVal value As String)
            Me.serviceIdField = value
         End Set
      End Property

      Public Property Major() As Integer
         Get
            Return Me.majorField
         End Get
         Set(ByVal value As Integer)
            Me.majorField = value
         End Set
      End Property

      Public Property Intermediate() As Integer
         Get
            Return Me.intermediateField
         End Get
         Set(ByVal value As Integer)
            Me.intermediateField = value
         End Set
      End Property

      Public Property Minor() As Integer
         Get
            Return Me.minorField
         End Get
         Set(ByVal value As Integer)
            Me.minorField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Carries the same four header members as ModifyConsolidationRequest plus a single Index string
   ''' as its body. With Index left Nothing, the request still serializes but has no Index element.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class DeleteOpenShipmentRequest

      Private webAuthenticationDetailField As WebAuthenticationDetail

      Private clientDetailField As ClientDetail

      Private transactionDetailField As TransactionDetail

      Private versionField As VersionId

      ''' <summary>
      ''' Index is a string rather than a number, so any leading zeros or other characters are kept
      ''' exactly as assigned.
      ''' </summary>
      Private indexField As String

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
   End Class

   ''' <summary>
   ''' Account, meter and integrator identifiers are held as strings, so leading zeros and non-digit
   ''' characters survive unchanged. No length or format check happens here.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class ClientDetail

      Private accountNumberField As String

      Private meterNumberField As String

      Private integratorIdField As String

      Private localizationField As Localization

      Public Property AccountNumber() As String
         Get
            Return Me.accountNumberField
         End Get
         Set(ByVal value As String)
            Me.accountNumberField = value
         End Set
      End Property

      Public Property MeterNumber() As String
         Get
            Return Me.meterNumberField
         End Get
         Set(ByVal value As String)
            Me.meterNumberField = value
         End Set
      End Property

      Public Property IntegratorId() As String
         Get
            Return Me.integratorIdField
         End Get
         Set(ByVal value As String)
            Me.integratorIdField = value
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
   ''' Combines the status members seen on DeleteOpenShipmentReply with a RequestedConsolidation
   ''' body. That body is Nothing after deserialization whenever the reply XML has no
   ''' RequestedConsolidation element, so check it before use.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class RetrieveConsolidationReply

      Private highestSeverityField As NotificationSeverityType

      Private notificationsField() As Notification

      Private transactionDetailField As TransactionDetail

      Private versionField As VersionId

      Private requestedConsolidationField As RequestedConsolidation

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

      Public Property RequestedConsolidation() As RequestedConsolidation
         Get
            Return Me.requestedConsolidationField
         End Get
         Set(ByVal value As RequestedConsolidation)
            Me.requestedConsolidationField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' The largest body type: references to other classes, arrays written as repeated elements, and
   ''' two value-typed members, ConsolidationType and ShipDate, each guarded by a Specified flag.
   ''' Every reference member is optional from the serializer's view, so this class enforces no
   ''' required-field rules.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class RequestedConsolidation

      ''' <summary>
      ''' ConsolidationType is written only when ConsolidationTypeSpecified is True. If the enum is
      ''' set but the flag is left False, no ConsolidationType element appears.
      ''' </summary>
      Private consolidationTypeField As ConsolidationType

      Private consolidationTypeFieldSpecified As Boolean

      ''' <summary>
      ''' ShipDate is a Date value type and can never be Nothing, so ShipDateSpecified is the only
      ''' way to express that no date was given.
      ''' </summary>
      Private shipDateField As Date

      Private shipDateFieldSpecified As Boolean

      Private trackingIdsField() As TrackingId

      Private descriptionField As String

      Private shipperField As Party

      Private originField As ContactAndAddress

      Private soldToField As Party

      Private bookingNumberField As String

      Private consolidationDataSourcesField() As ConsolidationDataSource

      Private specialServicesRequestedField As ConsolidationSpecialServicesRequested

      Private customerReferencesField() As CustomerReference

      Private labelSpecificationField As LabelSpecification

      Private internationalDistributionDetailField As InternationalDistributionDetail

      Private transborderDistributionDetailField As ConsolidationTransborderDistributionDetail

      Private distributionLocationsField() As RequestedDistributionLocation

      Private customsClearanceDetailField As CustomsClearanceDetail

      Private shippingChargesPaymentField As Payment

      Private consolidationDocumentSpecificationField As ConsolidationDocumentSpecification

      ''' <summary>
      ''' Written as repeated CrnShippingDocumentTypes elements, one for each array item in array
      ''' order; Nothing and an empty array both produce none.
      ''' </summary>
      Private crnShippingDocumentTypesField() As RequestedShippingDocumentType

      ''' <summary>
      ''' XmlSerializer throws an InvalidOperationException when asked to write an integer cast to
      ''' this enum that matches no defined member, so assign only named values.
      ''' </summary>
      Public Property ConsolidationType() As ConsolidationType
         Get
            Return Me.consolidationTypeField
         End Get
         Set(ByVal value As ConsolidationType)
            Me.consolidationTypeField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property ConsolidationTypeSpecified() As Boolean
         Get
            Return Me.consolidationTypeFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.consolidationTypeFieldSpecified = value
         End Set
      End Property

      ''' <summary>
      ''' DataType date makes the serializer write only the calendar day and drop the time of day,
      ''' so a value carrying an afternoon time is sent as that day alone. When read back, the time
      ''' part is midnight.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
      Public Property ShipDate() As Date
         Get
            Return Me.shipDateField
         End Get
         Set(ByVal value As Date)
            Me.shipDateField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property ShipDateSpecified() As Boolean
         Get
            Return Me.shipDateFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.shipDateFieldSpecified = value
         End Set
      End Property

      ''' <summary>
      ''' Each TrackingId becomes its own TrackingIds element, with the plural name on every item.
      ''' An empty array and Nothing both produce no elements, so after reading the two cases cannot
      ''' be told apart.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute("TrackingIds")> _
      Public Property TrackingIds() As TrackingId()
         Get
            Return Me.trackingIdsField
         End Get
         Set(ByVal value As TrackingId())
            Me.trackingIdsField = value
         End Set
      End Property

      Public Property Description() As String
         Get
            Return Me.descriptionField
         End Get
         Set(ByVal value As String)
            Me.descriptionField = value
         End Set
      End Property

      ''' <summary>
      ''' Shipper and SoldTo are Party objects that can carry an account number and tax identifiers,
      ''' while Origin uses ContactAndAddress, which holds only a contact and an address. Moving
      ''' data between them needs member-by-member copying.
      ''' </summary>
      Public Property Shipper() As Party
         Get
            Return Me.shipperField
         End Get
         Set(ByVal value As Party)
            Me.shipperField = value
         End Set
      End Property

      Public Property Origin() As ContactAndAddress
         Get
            Return Me.originField
         End Get
         Set(ByVal value As ContactAndAddress)
            Me.originField = value
         End Set
      End Property

      Public Property SoldTo() As Party
         Get
            Return Me.soldToField
         End Get
         Set(ByVal value As Party)
            Me.soldToField = value
         End Set
      End Property

      Public Property BookingNumber() As String
         Get
            Return Me.bookingNumberField
         End Get
         Set(ByVal value As String)
            Me.bookingNumberField = value
         End Set
      End Property

      ''' <summary>
      ''' Each ConsolidationDataSource pairs a field value with a source value, and the array is
      ''' written as repeated ConsolidationDataSources elements in array order.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute("ConsolidationDataSources")> _
      Public Property ConsolidationDataSources() As ConsolidationDataSource()
         Get
            Return Me.consolidationDataSourcesField
         End Get
         Set(ByVal value As ConsolidationDataSource())
            Me.consolidationDataSourcesField = value
         End Set
      End Property

      ''' <summary>
      ''' A single nested object rather than an array; the list of service types lives inside
      ''' ConsolidationSpecialServicesRequested.SpecialServiceTypes.
      ''' </summary>
      Public Property SpecialServicesRequested() As ConsolidationSpecialServicesRequested
         Get
            Return Me.specialServicesRequestedField
         End Get
         Set(ByVal value As ConsolidationSpecialServicesRequested)
            Me.specialServicesRequestedField = value
         End Set
      End Property

      ''' <summary>
      ''' Written as repeated CustomerReferences elements; each item carries its own type flag, so
      ''' items with and without a type can be mixed.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute("CustomerReferences")> _
      Public Property CustomerReferences() As CustomerReference()
         Get
            Return Me.customerReferencesField
         End Get
         Set(ByVal value As CustomerReference())
            Me.customerReferencesField = value
         End Set
      End Property

      Public Property LabelSpecification() As LabelSpecification
         Get
            Return Me.labelSpecificationField
         End Get
         Set(ByVal value As LabelSpecification)
            Me.labelSpecificationField = value
         End Set
      End Property

      ''' <summary>
      ''' InternationalDistributionDetail and TransborderDistributionDetail are separate optional
      ''' members, and this class does not prevent setting both or neither.
      ''' </summary>
      Public Property InternationalDistributionDetail() As InternationalDistributionDetail
         Get
            Return Me.internationalDistributionDetailField
         End Get
         Set(ByVal value As InternationalDistributionDetail)
            Me.internationalDistributionDetailField = value
         End Set
      End Property

      Public Property TransborderDistributionDetail() As ConsolidationTransborderDistributionDetail
         Get
            Return Me.transborderDistributionDetailField
         End Get
         Set(ByVal value As ConsolidationTransborderDistributionDetail)
            Me.transborderDistributionDetailField = value
         End Set
      End Property

      ''' <summary>
      ''' Repeated DistributionLocations elements, one for each array item, with no wrapper element.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute("DistributionLocations")> _
      Public Property DistributionLocations() As RequestedDistributionLocation()
         Get
            Return Me.distributionLocationsField
         End Get
         Set(ByVal value As RequestedDistributionLocation())
            Me.distributionLocationsField = value
         End Set
      End Property

      Public Property CustomsClearanceDetail() As CustomsClearanceDetail
         Get
            Return Me.customsClearanceDetailField
         End Get
         Set(ByVal value As CustomsClearanceDetail)
            Me.customsClearanceDetailField = value
         End Set
      End Property

      ''' <summary>
      ''' A Payment reference; the element is omitted when it is Nothing, and nothing here checks
      ''' that it is present.
      ''' </summary>
      Public Property ShippingChargesPayment() As Payment
         Get
            Return Me.shippingChargesPaymentField
         End Get
         Set(ByVal value As Payment)
            Me.shippingChargesPaymentField = value
         End Set
      End Property

      Public Property ConsolidationDocumentSpecification() As ConsolidationDocumentSpecification
         Get
            Return Me.consolidationDocumentSpecificationField
         End Get
         Set(ByVal value As ConsolidationDocumentSpecification)
            Me.consolidationDocumentSpecificationField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute("CrnShippingDocumentTypes")> _
      Public Property CrnShippingDocumentTypes() As RequestedShippingDocumentType()
         Get
            Return Me.crnShippingDocumentTypesField
         End Get
         Set(ByVal value As RequestedShippingDocumentType())
            Me.crnShippingDocumentTypesField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Identifies one tracking entry by an optional enum type plus three strings. FormId,
   ''' UspsApplicationId and TrackingNumber are each omitted when Nothing.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class TrackingId

      Private trackingIdTypeField As TrackingIdType

      ''' <summary>
      ''' Reading a TrackingId whose XML lacks TrackingIdType leaves this flag False and
      ''' TrackingIdType at the enum's zero value, which could otherwise be mistaken for a real
      ''' type.
      ''' </summary>
      Private trackingIdTypeFieldSpecified As Boolean

      Private formIdField As String

      Private uspsApplicationIdField As String

      Private trackingNumberField As String

      Public Property TrackingIdType() As TrackingIdType
         Get
            Return Me.trackingIdTypeField
         End Get
         Set(ByVal value As TrackingIdType)
            Me.trackingIdTypeField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property TrackingIdTypeSpecified() As Boolean
         Get
            Return Me.trackingIdTypeFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.trackingIdTypeFieldSpecified = value
         End Set
      End Property

      Public Property FormId() As String
         Get
            Return Me.formIdField
         End Get
         Set(ByVal value As String)
            Me.formIdField = value
         End Set
      End Property

      Public Property UspsApplicationId() As String
         Get
            Return Me.uspsApplicationIdField
         End Get
         Set(ByVal value As String)
            Me.uspsApplicationIdField = value
         End Set
      End Property

      Public Property TrackingNumber() As String
         Get
            Return Me.trackingNumberField
         End Get
         Set(ByVal value As String)
            Me.trackingNumberField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' A party identified by an optional account number, any number of tax identifiers, a contact
   ''' and an address, all independent and all optional here.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class Party

      Private accountNumberField As String

      Private tinsField() As TaxpayerIdentification

      Private contactField As Contact

      Private addressField As Address

      Public Property AccountNumber() As String
         Get
            Return Me.accountNumberField
         End Get
         Set(ByVal value As String)
            Me.accountNumberField = value
         End Set
      End Property

      ''' <summary>
      ''' Each TaxpayerIdentification is written as its own Tins element directly under the party.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute("Tins")> _
      Public Property Tins() As TaxpayerIdentification()
         Get
            Return Me.tinsField
         End Get
         Set(ByVal value As TaxpayerIdentification())
            Me.tinsField = value
         End Set
      End Property

      Public Property Contact() As Contact
         Get
            Return Me.contactField
         End Get
         Set(ByVal value As Contact)
            Me.contactField = value
         End Set
      End Property

      Public Property Address() As Address
         Get
            Return Me.addressField
         End Get
         Set(ByVal value As Address)
            Me.addressField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' One tax identifier with three optional value-typed members, each guarded by its own Specified
   ''' flag, plus Number and Usage strings that are omitted when Nothing.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class TaxpayerIdentification

      Private tinTypeField As TinType

      Private tinTypeFieldSpecified As Boolean

      Private numberField As String

      Private usageField As String

      ''' <summary>
      ''' Unlike RequestedConsolidation.ShipDate, this member has no DataType attribute, so it
      ''' serializes as a full date-and-time value, and the Kind of the Date affects the offset text
      ''' written.
      ''' </summary>
      Private effectiveDateField As Date

      ''' <summary>
      ''' No ordering rule between EffectiveDate and ExpirationDate applies here, so an expiration
      ''' before the effective date serializes without complaint.
      ''' </summary>
      Private effectiveDateFieldSpecified As Boolean

      Private expirationDateField As Date

      Private expirationDateFieldSpecified As Boolean

      Public Property TinType() As TinType
         Get
            Return Me.tinTypeField
         End Get
         Set(ByVal value As TinType)
            Me.tinTypeField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property TinTypeSpecified() As Boolean
         Get
            Return Me.tinTypeFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.tinTypeFieldSpecified = value
         End Set
      End Property

      Public Property Number() As String
         Get
            Return Me.numberField
         End Get
         Set(ByVal value As String)
            Me.numberField = value
         End Set
      End Property

      Public Property Usage() As String
         Get
            Return Me.usageField
         End Get
         Set(ByVal value As String)
            Me.usageField = value
         End Set
      End Property

      Public Property EffectiveDate() As Date
         Get
            Return Me.effectiveDateField
         End Get
         Set(ByVal value As Date)
            Me.effectiveDateField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property EffectiveDateSpecified() As Boolean
         Get
            Return Me.effectiveDateFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.effectiveDateFieldSpecified = value
         End Set
      End Property

      Public Property ExpirationDate() As Date
         Get
            Return Me.expirationDateField
         End Get
         Set(ByVal value As Date)
            Me.expirationDateField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property ExpirationDateSpecified() As Boolean
         Get
            Return Me.expirationDateFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.expirationDateFieldSpecified = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Ten optional string fields for a person or company contact. Each is written only when not
   ''' Nothing, and none is validated.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class Contact

      Private contactIdField As String

      Private personNameField As String

      Private titleField As String

      Private companyNameField As String

      Private phoneNumberField As String

      Private phoneExtensionField As String

      Private tollFreePhoneNumberField As String

      Private pagerNumberField As String

      Private faxNumberField As String

      Private eMailAddressField As String

      Public Property ContactId() As String
         Get
            Return Me.contactIdField
         End Get
         Set(ByVal value As String)
            Me.contactIdField = value
         End Set
      End Property

      Public Property PersonName() As String
         Get
            Return Me.personNameField
         End Get
         Set(ByVal value As String)
            Me.personNameField = value
         End Set
      End Property

      Public Property Title() As String
         Get
            Return Me.titleField
         End Get
         Set(ByVal value As String)
            Me.titleField = value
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

      Public Property PhoneExtension() As String
         Get
            Return Me.phoneExtensionField
         End Get
         Set(ByVal value As String)
            Me.phoneExtensionField = value
         End Set
      End Property

      Public Property TollFreePhoneNumber() As String
         Get
            Return Me.tollFreePhoneNumberField
         End Get
         Set(ByVal value As String)
            Me.tollFreePhoneNumberField = value
         End Set
      End Property

      Public Property PagerNumber() As String
         Get
            Return Me.pagerNumberField
         End Get
         Set(ByVal value As String)
            Me.pagerNumberField = value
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

      Public Property EMailAddress() As String
         Get
            Return Me.eMailAddressField
         End Get
         Set(ByVal value As String)
            Me.eMailAddressField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' A postal address with repeated street lines, string codes, and an optional Residential flag.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class Address

      ''' <summary>
      ''' StreetLines keeps array order: three lines produce three StreetLines elements in the same
      ''' order.
      ''' </summary>
      Private streetLinesField() As String

      Private cityField As String

      Private stateOrProvinceCodeField As String

      Private postalCodeField As String

      Private urbanizationCodeField As String

      Private countryCodeField As String

      Private countryNameField As String

      ''' <summary>
      ''' A Boolean cannot express "unknown", so ResidentialSpecified carries that meaning. With
      ''' Residential False and ResidentialSpecified True, the output contains Residential as false;
      ''' with ResidentialSpecified False, nothing is written whatever Residential holds.
      ''' </summary>
      Private residentialField As Boolean

      Private residentialFieldSpecified As Boolean

      <System.Xml.Serialization.XmlElementAttribute("StreetLines")> _
      Public Property StreetLines() As String()
         Get
            Return Me.streetLinesField
         End Get
         Set(ByVal value As String())
            Me.streetLinesField = value
         End Set
      End Property

      Public Property City() As String
         Get
            Return Me.cityField
         End Get
         Set(ByVal value As String)
            Me.cityField = value
         End Set
      End Property

      Public Property StateOrProvinceCode() As String
         Get
            Return Me.stateOrProvinceCodeField
         End Get
         Set(ByVal value As String)
            Me.stateOrProvinceCodeField = value
         End Set
      End Property

      Public Property PostalCode() As String
         Get
            Return Me.postalCodeField
         End Get
         Set(ByVal value As String)
            Me.postalCodeField = value
         End Set
      End Property

      Public Property UrbanizationCode() As String
         Get
            Return Me.urbanizationCodeField
         End Get
         Set(ByVal value As String)
            Me.urbanizationCodeField = value
         End Set
      End Property

      Public Property CountryCode() As String
         Get
            Return Me.countryCodeField
         End Get
         Set(ByVal value As String)
            Me.countryCodeField = value
         End Set
      End Property

      Public Property CountryName() As String
         Get
            Return Me.countryNameField
         End Get
         Set(ByVal value As String)
            Me.countryNameField = value
         End Set
      End Property

      Public Property Residential() As Boolean
         Get
            Return Me.residentialField
         End Get
         Set(ByVal value As Boolean)
            Me.residentialField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property ResidentialSpecified() As Boolean
         Get
            Return Me.residentialFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.residentialFieldSpecified = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' A contact and an address without the account or tax members of Party; either may be Nothing
   ''' and is then omitted.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class ContactAndAddress

      Private contactField As Contact

      Private addressField As Address

      Public Property Contact() As Contact
         Get
            Return Me.contactField
         End Get
         Set(ByVal value As Contact)
            Me.contactField = value
         End Set
      End Property

      Public Property Address() As Address
         Get
            Return Me.addressField
         End Get
         Set(ByVal value As Address)
            Me.addressField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Both members are enums with their own Specified flags, so an entry can name a field without a
   ''' source or a source without a field; only the flagged members are written.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class ConsolidationDataSource

      Private fieldField As ConsolidationDataType

      Private fieldFieldSpecified As Boolean

      Private sourceField As ConsolidationDataSourceType

      Private sourceFieldSpecified As Boolean

      Public Property Field() As ConsolidationDataType
         Get
            Return Me.fieldField
         End Get
         Set(ByVal value As ConsolidationDataType)
            Me.fieldField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property FieldSpecified() As Boolean
         Get
            Return Me.fieldFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.fieldFieldSpecified = value
         End Set
      End Property

      Public Property Source() As ConsolidationDataSourceType
         Get
            Return Me.sourceField
         End Get
         Set(ByVal value As ConsolidationDataSourceType)
            Me.sourceField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property SourceSpecified() As Boolean
         Get
            Return Me.sourceFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.sourceFieldSpecified = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Wraps the list of special service types together with an optional priority alert detail, and
   ''' each is omitted when Nothing.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class ConsolidationSpecialServicesRequested

      Private specialServiceTypesField() As ConsolidationSpecialServiceType

      Private priorityAlertDetailField As PriorityAlertDetail

      <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")> _
      Public Property SpecialServiceTypes() As ConsolidationSpecialServiceType()
         Get
            Return Me.specialServiceTypesField
         End Get
         Set(ByVal value As ConsolidationSpecialServiceType())
            Me.specialServiceTypesField = value
         End Set
      End Property

      Public Property PriorityAlertDetail() As PriorityAlertDetail
         Get
            Return Me.priorityAlertDetailField
         End Get
         Set(ByVal value As PriorityAlertDetail)
            Me.priorityAlertDetailField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Content is a string array written as repeated Content elements, independent of
   ''' EnhancementTypes; nothing here ties the length of one to the other.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class PriorityAlertDetail

      Private enhancementTypesField() As PriorityAlertEnhancementType

      Private contentField() As String

      <System.Xml.Serialization.XmlElementAttribute("EnhancementTypes")> _
      Public Property EnhancementTypes() As PriorityAlertEnhancementType()
         Get
            Return Me.enhancementTypesField
         End Get
         Set(ByVal value As PriorityAlertEnhancementType())
            Me.enhancementTypesField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute("Content")> _
      Public Property Content() As String()
         Get
            Return Me.contentField
         End Get
         Set(ByVal value As String())
            Me.contentField = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' A typed reference value. Value is written whenever it is not Nothing, even when
   ''' CustomerReferenceTypeSpecified is False, which produces a value with no type.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
   System.SerializableAttribute(), _
   System.Diagnostics.DebuggerStepThroughAttribute(), _
   System.ComponentModel.DesignerCategoryAttribute("code"), _
   System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")> _
   Public Class CustomerReference

      Private customerReferenceTypeField As CustomerReferenceType

      Private customerReferenceTypeFieldSpecified As Boolean

      Private valueField As String

      Public Property CustomerReferenceType() As CustomerReferenceType
         Get
            Return Me.customerReferenceTypeField
         End Get
         Set(ByVal value As CustomerReferenceType)
            Me.customerReferenceTypeField = value
         End Set
      End Property

      <System.Xml.Serialization.XmlIgnoreAttribute()> _
      Public Property CustomerReferenceTypeSpecified() As Boolean
         Get
            Return Me.customerReferenceTypeFieldSpecified
         End Get
         Set(ByVal value As Boolean)
            Me.customerReferenceTypeFieldSpecified = value
         End Set
      End Property

      Public Property Value() As String
         Get
            Return Me.valueField
         End Get
         Set(ByVal value As String)
            Me.valueField = value
         End Set
      End Property
   End Class
End Namespace
