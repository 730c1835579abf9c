Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v12
    
    ''' <summary>
    ''' Maps to the RequestedShipment type in the rate XML namespace. No member sets an Order, so
    ''' XmlSerializer writes child elements in the order the properties are declared. Moving a
    ''' property moves its element in the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RequestedShipment
        
        ''' <summary>
        ''' Written as an xs:dateTime, including time of day. It is sent only when
        ''' ShipTimestampSpecified is True.
        ''' </summary>
        Private shipTimestampField As Date
        
        ''' <summary>
        ''' XmlSerializer pairs a value-type member with a Boolean named &lt;Member&gt;Specified.
        ''' When that flag is False, the element is left out of the request. When reading, the flag
        ''' is set True only if the element was present. Setting the value without the flag drops it
        ''' without any error. Every *FieldSpecified field in this file follows the same rule.
        ''' </summary>
        Private shipTimestampFieldSpecified As Boolean
        
        Private dropoffTypeField As DropoffType
        
        Private dropoffTypeFieldSpecified As Boolean
        
        Private serviceTypeField As ServiceType
        
        Private serviceTypeFieldSpecified As Boolean
        
        Private packagingTypeField As PackagingType
        
        Private packagingTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes one sibling element per entry, with no wrapper.
        ''' An array that is Nothing or empty writes nothing. On read, a missing element leaves the
        ''' array as Nothing, not an empty array.
        ''' </summary>
        Private variationOptionsField() As ShipmentVariationOptionDetail
        
        Private totalWeightField As Weight
        
        Private totalInsuredValueField As Money
        
        ''' <summary>
        ''' Reference-type members need no Specified flag. They are omitted whenever they are
        ''' Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' False and "not sent" differ here. Setting this to False without
        ''' BlockInsightVisibilitySpecified sends nothing at all.
        ''' </summary>
        Private blockInsightVisibilityField As Boolean
        
        Private blockInsightVisibilityFieldSpecified As Boolean
        
        Private labelSpecificationField As LabelSpecification
        
        Private shippingDocumentSpecificationField As ShippingDocumentSpecification
        
        Private rateRequestTypesField() As RateRequestType
        
        Private edtRequestTypeField As EdtRequestType
        
        Private edtRequestTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The schema type is nonNegativeInteger, but the member is a String. The text is written
        ''' as given, for example "2". No numeric range check happens in this class.
        ''' </summary>
        Private packageCountField As String
        
        Private shipmentOnlyFieldsField() As ShipmentOnlyFieldsType
        
        ''' <summary>
        ''' Unlike the flat arrays, this one is wrapped. It writes a ConfigurationData element that
        ''' contains DangerousGoodsPackageConfigurations children. The items are declared
        ''' non-nillable, so no xsi:nil entries are written for them.
        ''' </summary>
        Private configurationDataField() As DangerousGoodsDetail
        
        ''' <summary>
        ''' Line items are flat repeated RequestedPackageLineItems elements, in array order.
        ''' </summary>
        Private requestedPackageLineItemsField() As RequestedPackageLineItem
        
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
        Public Property DropoffType() As DropoffType
            Get
                Return Me.dropoffTypeField
            End Get
            Set
                Me.dropoffTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DropoffTypeSpecified() As Boolean
            Get
                Return Me.dropoffTypeFieldSpecified
            End Get
            Set
                Me.dropoffTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceType() As ServiceType
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ServiceTypeSpecified() As Boolean
            Get
                Return Me.serviceTypeFieldSpecified
            End Get
            Set
                Me.serviceTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackagingType() As PackagingType
            Get
                Return Me.packagingTypeField
            End Get
            Set
                Me.packagingTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PackagingTypeSpecified() As Boolean
            Get
                Return Me.packagingTypeFieldSpecified
            End Get
            Set
                Me.packagingTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VariationOptions")>  _
        Public Property VariationOptions() As ShipmentVariationOptionDetail()
            Get
                Return Me.variationOptionsField
            End Get
            Set
                Me.variationOptionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalWeight() As Weight
            Get
                Return Me.totalWeightField
            End Get
            Set
                Me.totalWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalInsuredValue() As Money
            Get
                Return Me.totalInsuredValueField
            End Get
            Set
                Me.totalInsuredValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PreferredCurrency() As String
            Get
                Return Me.preferredCurrencyField
            End Get
            Set
                Me.preferredCurrencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Shipper() As Party
            Get
                Return Me.shipperField
            End Get
            Set
                Me.shipperField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecipientLocationNumber() As String
            Get
                Return Me.recipientLocationNumberField
            End Get
            Set
                Me.recipientLocationNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Origin() As ContactAndAddress
            Get
                Return Me.originField
            End Get
            Set
                Me.originField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SoldTo() As Party
            Get
                Return Me.soldToField
            End Get
            Set
                Me.soldToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingChargesPayment() As Payment
            Get
                Return Me.shippingChargesPaymentField
            End Get
            Set
                Me.shippingChargesPaymentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SpecialServicesRequested() As ShipmentSpecialServicesRequested
            Get
                Return Me.specialServicesRequestedField
            End Get
            Set
                Me.specialServicesRequestedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExpressFreightDetail() As ExpressFreightDetail
            Get
                Return Me.expressFreightDetailField
            End Get
            Set
                Me.expressFreightDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FreightShipmentDetail() As FreightShipmentDetail
            Get
                Return Me.freightShipmentDetailField
            End Get
            Set
                Me.freightShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryInstructions() As String
            Get
                Return Me.deliveryInstructionsField
            End Get
            Set
                Me.deliveryInstructionsField = value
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
        Public Property CustomsClearanceDetail() As CustomsClearanceDetail
            Get
                Return Me.customsClearanceDetailField
            End Get
            Set
                Me.customsClearanceDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PickupDetail() As PickupDetail
            Get
                Return Me.pickupDetailField
            End Get
            Set
                Me.pickupDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SmartPostDetail() As SmartPostShipmentDetail
            Get
                Return Me.smartPostDetailField
            End Get
            Set
                Me.smartPostDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BlockInsightVisibility() As Boolean
            Get
                Return Me.blockInsightVisibilityField
            End Get
            Set
                Me.blockInsightVisibilityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BlockInsightVisibilitySpecified() As Boolean
            Get
                Return Me.blockInsightVisibilityFieldSpecified
            End Get
            Set
                Me.blockInsightVisibilityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LabelSpecification() As LabelSpecification
            Get
                Return Me.labelSpecificationField
            End Get
            Set
                Me.labelSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingDocumentSpecification() As ShippingDocumentSpecification
            Get
                Return Me.shippingDocumentSpecificationField
            End Get
            Set
                Me.shippingDocumentSpecificationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RateRequestTypes")>  _
        Public Property RateRequestTypes() As RateRequestType()
            Get
                Return Me.rateRequestTypesField
            End Get
            Set
                Me.rateRequestTypesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EdtRequestType() As EdtRequestType
            Get
                Return Me.edtRequestTypeField
            End Get
            Set
                Me.edtRequestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EdtRequestTypeSpecified() As Boolean
            Get
                Return Me.edtRequestTypeFieldSpecified
            End Get
            Set
                Me.edtRequestTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property PackageCount() As String
            Get
                Return Me.packageCountField
            End Get
            Set
                Me.packageCountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ShipmentOnlyFields")>  _
        Public Property ShipmentOnlyFields() As ShipmentOnlyFieldsType()
            Get
                Return Me.shipmentOnlyFieldsField
            End Get
            Set
                Me.shipmentOnlyFieldsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("DangerousGoodsPackageConfigurations", IsNullable:=false)>  _
        Public Property ConfigurationData() As DangerousGoodsDetail()
            Get
                Return Me.configurationDataField
            End Get
            Set
                Me.configurationDataField = value
            End Set
        End Property
        
        '''<remarks/>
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
    ''' Maps to the ConsolidationKey type. All three members are optional in the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class ConsolidationKey
        
        ''' <summary>
        ''' Type is sent only when TypeSpecified is True. The enum's default value would otherwise
        ''' be indistinguishable from a real choice.
        ''' </summary>
        Private typeField As ConsolidationType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Index is free text. It is omitted when Nothing.
        ''' </summary>
        Private indexField As String
        
        ''' <summary>
        ''' DataType "date" writes only the calendar day. Any time of day is dropped on send and
        ''' comes back as midnight on read.
        ''' </summary>
        Private dateField As Date
        
        ''' <summary>
        ''' DateSpecified must be True for the date to be sent. A reply without a Date element
        ''' leaves it False.
        ''' </summary>
        Private dateFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Type() As ConsolidationType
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
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property [Date]() As Date
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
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
    ''' Maps to the ClientDetail type. AccountNumber, MeterNumber and IntegratorId are written as
    ''' plain element text and are omitted when Nothing.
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
        
        ''' <summary>
        ''' Region is an enum, so it is sent only when RegionSpecified is True.
        ''' </summary>
        Private regionField As ExpressRegionCode
        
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Class getRatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the operation's return values in order. For getRates, index 0 is the RateReply. It
        ''' may be Nothing when the call failed or was cancelled.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these arguments. The exception, cancelled
        ''' flag and user state go to the base class, which owns them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RateReply
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, and
                ' InvalidOperationException when it was cancelled. It must stay ahead of the cast,
                ' or a failed call would surface as a null or index error instead.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType performs a runtime conversion. A reply of any
                ' other type throws InvalidCastException here.
                Return CType(Me.results(0),RateReply)
            End Get
        End Property
    End Class
    
End Namespace
