Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v14

    ''' <summary>
    ''' Shipment description sent with a rate request. XmlSerializer writes each public property as
    ''' a child element in the namespace named in XmlTypeAttribute, and the service matches elements
    ''' on that namespace. Reference-type members left as Nothing are left out of the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RequestedShipment

        ''' <summary>
        ''' Date, enum and Boolean members cannot be Nothing, so each has a companion Boolean field
        ''' that records whether the value is sent at all.
        ''' </summary>
        Private shipTimestampField As Date

        Private shipTimestampFieldSpecified As Boolean

        Private dropoffTypeField As DropoffType

        Private dropoffTypeFieldSpecified As Boolean

        Private serviceTypeField As ServiceType

        Private serviceTypeFieldSpecified As Boolean

        Private packagingTypeField As PackagingType

        Private packagingTypeFieldSpecified As Boolean

        Private variationOptionsField() As ShipmentVariationOptionDetail

        Private totalWeightField As Weight

        Private totalInsuredValueField As Money

        Private preferredCurrencyField As String

        Private shipperField As Party

        Private recipientField As Party

        Private recipientLocationNumberField As String

        Private originField As ContactAndAddress

        Private soldToField As Party

        Private shippingChargesPaymentField As Payment

        Private specialServicesRequestedField As ShipmentSpecialServicesRequested

        Private expressFreightDetailField As ExpressFreightDetail

        Private freightShipmentDetailField As FreightShipmentDetail

        Private deliveryInstructionsField As String

        Private variableHandlingChargeDetailField As VariableHandlingChargeDetail

        Private customsClearanceDetailField As CustomsClearanceDetail

        Private pickupDetailField As PickupDetail

        Private smartPostDetailField As SmartPostShipmentDetail

        Private blockInsightVisibilityField As Boolean

        Private blockInsightVisibilityFieldSpecified As Boolean

        Private labelSpecificationField As LabelSpecification

        Private shippingDocumentSpecificationField As ShippingDocumentSpecification

        Private rateRequestTypesField() As RateRequestType

        Private edtRequestTypeField As EdtRequestType

        Private edtRequestTypeFieldSpecified As Boolean

        Private packageCountField As String

        Private shipmentOnlyFieldsField() As ShipmentOnlyFieldsType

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
        ''' XmlIgnore keeps this flag itself out of the XML. ShipTimestamp is written only while
        ''' this is True, so setting ShipTimestamp alone sends nothing. When reading, the serializer
        ''' sets it True only if the element was present.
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

        ''' <summary>
        ''' An unset enum holds its zero value, which is a real member. It is never sent unless
        ''' DropoffTypeSpecified is True.
        ''' </summary>
        Public Property DropoffType() As DropoffType
            Get
                Return Me.dropoffTypeField
            End Get
            Set
                Me.dropoffTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DropoffTypeSpecified() As Boolean
            Get
                Return Me.dropoffTypeFieldSpecified
            End Get
            Set
                Me.dropoffTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' ServiceType follows the same rule: it is sent only when ServiceTypeSpecified is True.
        ''' </summary>
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property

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

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Each array item becomes its own sibling element named VariationOptions, with no wrapper
        ''' element. Nothing or an empty array writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VariationOptions")>  _
        Public Property VariationOptions() As ShipmentVariationOptionDetail()
            Get
                Return Me.variationOptionsField
            End Get
            Set
                Me.variationOptionsField = value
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

        ''' <summary>
        ''' A False value is still sent if BlockInsightVisibilitySpecified is True. Presence and
        ''' value are separate settings.
        ''' </summary>
        Public Property BlockInsightVisibility() As Boolean
            Get
                Return Me.blockInsightVisibilityField
            End Get
            Set
                Me.blockInsightVisibilityField = value
            End Set
        End Property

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
        ''' Repeated sibling elements, one per array entry. An empty array asks for no rate types at
        ''' all.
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

        ''' <summary>
        ''' EdtRequestType is written only when EdtRequestTypeSpecified is True.
        ''' </summary>
        Public Property EdtRequestType() As EdtRequestType
            Get
                Return Me.edtRequestTypeField
            End Get
            Set
                Me.edtRequestTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EdtRequestTypeSpecified() As Boolean
            Get
                Return Me.edtRequestTypeFieldSpecified
            End Get
            Set
                Me.edtRequestTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The count is held as text because the schema type is an unbounded non-negative integer.
        ''' The value must be plain digits such as "2". Nothing in this class checks the text, so a
        ''' negative or non-numeric value only fails at the service or serializer.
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

        <System.Xml.Serialization.XmlElementAttribute("ShipmentOnlyFields")>  _
        Public Property ShipmentOnlyFields() As ShipmentOnlyFieldsType()
            Get
                Return Me.shipmentOnlyFieldsField
            End Get
            Set
                Me.shipmentOnlyFieldsField = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other arrays, this one is written inside a ConfigurationData wrapper element,
        ''' with one DangerousGoodsPackageConfigurations child per item. IsNullable False means
        ''' Nothing entries are skipped rather than written as nil elements.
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
        ''' One RequestedPackageLineItems element is written per package. Their order in the array
        ''' is the order they appear in the request.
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
    ''' Groups shipments under a consolidation. All three fields are optional, and the value-type
    ''' ones travel only with their Specified flag set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ConsolidationKey

        Private typeField As ConsolidationType

        Private typeFieldSpecified As Boolean

        Private indexField As String

        Private dateField As Date

        Private dateFieldSpecified As Boolean

        Public Property Type() As ConsolidationType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Index is free text here. No format is enforced on the client.
        ''' </summary>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "date" writes only the calendar date as yyyy-MM-dd. For example, a value at
        ''' 14:30 sends just that day, and the time of day is lost. The brackets are needed because
        ''' Date is a VB keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be True for [Date] to be sent. The default Date value would otherwise be
        ''' indistinguishable from "not set".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateSpecified() As Boolean
            Get
                Return Me.dateFieldSpecified
            End Get
            Set
                Me.dateFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Identifies the calling account and meter on every request. The numbers are kept as strings,
    ''' so leading zeros survive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ClientDetail

        Private accountNumberField As String

        Private meterNumberField As String

        Private integratorIdField As String

        Private regionField As ExpressRegionCode

        Private regionFieldSpecified As Boolean

        Private localizationField As Localization

        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property

        Public Property MeterNumber() As String
            Get
                Return Me.meterNumberField
            End Get
            Set
                Me.meterNumberField = value
            End Set
        End Property

        Public Property IntegratorId() As String
            Get
                Return Me.integratorIdField
            End Get
            Set
                Me.integratorIdField = value
            End Set
        End Property

        Public Property Region() As ExpressRegionCode
            Get
                Return Me.regionField
            End Get
            Set
                Me.regionField = value
            End Set
        End Property

        ''' <summary>
        ''' Region is written only when this flag is True. Otherwise the service sees no region at
        ''' all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegionSpecified() As Boolean
            Get
                Return Me.regionFieldSpecified
            End Get
            Set
                Me.regionFieldSpecified = value
            End Set
        End Property

        Public Property Localization() As Localization
            Get
                Return Me.localizationField
            End Get
            Set
                Me.localizationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the outcome of an asynchronous getRates call to its completion handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly builds it. The results array is the return-value
        ''' list from the completed SOAP call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Read Error and Cancelled first. RaiseExceptionIfNecessary throws
        ''' InvalidOperationException if the call was cancelled, and a TargetInvocationException
        ''' wrapping Error if it failed. Only on success is results(0) the RateReply.
        ''' </summary>
        Public ReadOnly Property Result() As RateReply
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RateReply)
            End Get
        End Property
    End Class

End Namespace
