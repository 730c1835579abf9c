' Provides a SOAP client for the rate web service, plus the XML-serializable classes that make up
' a rate request and the per-package rate details in its reply. RateService reads its endpoint
' from application settings, sends a RateRequest through getRates or getRatesAsync, and turns the
' first returned element into a RateReply. Its Url and UseDefaultCredentials shadows share one
' flag. Default Windows credentials, switched on automatically for a localhost endpoint, are
' dropped again when the URL moves to another host, unless the caller set them directly. In the
' data classes, each optional value-type member is paired with an ignored Specified flag that
' decides whether XmlSerializer writes it.
Option Strict Off
Option Explicit On


Namespace RateOne_v15
    '''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Web.Services.WebServiceBindingAttribute(Name:="RateServiceSoapBinding", [Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class RateService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Delegate handed to InvokeAsync. It is created on the first async call and then reused
        ''' for every later one.
        ''' </summary>
        Private getRatesOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' True once the caller, or the constructor for a non-local endpoint, has taken charge of
        ''' UseDefaultCredentials. While it is False, the Url setter may turn default credentials
        ''' off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        '''<remarks/>
        Public Sub New()
            MyBase.New()
            ' Assigns through the shadowed Url setter below, so the local-to-remote check runs
            ' against whatever URL the base class held before this line.
            Me.Url = My.Settings.FedExWeb_RateOne_v15_RateService
            ' A localhost endpoint on port 1024 or above gets the current Windows credentials
            ' automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowed UseDefaultCredentials setter, which also sets the
                ' explicit flag to True. The next line must run after it to put the flag back to
                ' False, marking the choice as automatic.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the flag is set as though the caller had chosen, so later
                ' URL changes never alter the credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Hides the base Url so that changing the endpoint can undo the automatic credential
        ''' choice made for a local service.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when all three conditions hold: the old URL
                ' is local, the credentials were set automatically, and the new URL is not local.
                ' For example, moving from a localhost URL on port 8080 to a remote host turns
                ' them off, while moving between two localhost ports keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Uses MyBase so the explicit flag is left untouched and the automatic state
                    ' stays automatic.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Hides the base property so that any assignment by the caller, True or False, is
        ''' remembered as explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From now on the Url setter never changes the credentials, whatever URLs follow.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        '''<remarks/>
        Public Event getRatesCompleted As getRatesCompletedEventHandler

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/rate/v18/getRates", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)> _
        Public Function getRates(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> ByVal RateRequest As RateRequest) As <System.Xml.Serialization.XmlElementAttribute("RateReply", [Namespace]:="http://fedex.com/ws/rate/v18")> RateReply
            ' Invoke serializes the request as a bare, literal SOAP body, as the method attribute
            ' specifies. It posts the request synchronously and returns the deserialized reply
            ' elements; a SOAP fault is thrown as an exception instead.
            Dim results() As Object = Me.Invoke("getRates", New Object() {RateRequest})
            ' Only one output element is declared, so index 0 holds the RateReply.
            Return CType(results(0), RateReply)
        End Function

        '''<remarks/>
        Public Overloads Sub getRatesAsync(ByVal RateRequest As RateRequest)
            ' Without a userState, this call can't be told apart from other pending calls in
            ' CancelAsync or in the completion event.
            Me.getRatesAsync(RateRequest, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub getRatesAsync(ByVal RateRequest As RateRequest, ByVal userState As Object)
            ' Lazily creates the shared callback delegate, so repeated async calls reuse one
            ' instance.
            If (Me.getRatesOperationCompleted Is Nothing) Then
                Me.getRatesOperationCompleted = AddressOf Me.OngetRatesOperationCompleted
            End If
            ' Returns at once. The base class runs the request and later calls the callback, which
            ' raises getRatesCompleted.
            Me.InvokeAsync("getRates", New Object() {RateRequest}, Me.getRatesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Called by the base class when an async getRates call ends; it receives an
        ''' InvokeCompletedEventArgs typed as Object.
        ''' </summary>
        Private Sub OngetRatesOperationCompleted(ByVal arg As Object)
            ' getRatesCompletedEvent is the delegate field Visual Basic generates for the event.
            ' With no handlers attached, the result is dropped and no args object is built.
            If (Not (Me.getRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so the
                ' handler's Result property throws if the call failed.
                RaiseEvent getRatesCompleted(Me, New getRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with the same userState object.
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Treats an endpoint as a local service only when its host is localhost and its port is
        ''' 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL counts as not local, which also keeps the Uri constructor below from
            ' receiving Nothing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException here. Because of AndAlso, the
            ' Url setter tests the new value only when the old URL was local and the flag is still
            ' False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class RateRequest

        ''' <summary>
        ''' Top-level request body. Reference-typed members such as this one are left out of the XML
        ''' when Nothing, so they need no Specified flag.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' A Boolean can't be Nothing, so XmlSerializer relies on the companion flag below to
        ''' decide whether to send it.
        ''' </summary>
        Private returnTransitAndCommitField As Boolean

        ''' <summary>
        ''' Must be True for ReturnTransitAndCommit to be written. Setting the value to True while
        ''' this flag stays False sends no element at all.
        ''' </summary>
        Private returnTransitAndCommitFieldSpecified As Boolean

        ''' <summary>
        ''' Serialized as repeated CarrierCodes elements directly under the request, with no wrapper
        ''' element; Nothing writes none.
        ''' </summary>
        Private carrierCodesField() As CarrierCodeType

        Private variableOptionsField() As ServiceOptionType

        Private consolidationKeyField As ConsolidationKey

        Private requestedShipmentField As RequestedShipment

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
        Public Property ReturnTransitAndCommit() As Boolean
            Get
                Return Me.returnTransitAndCommitField
            End Get
            Set
                Me.returnTransitAndCommitField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ReturnTransitAndCommitSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer finds it only by
                ' its name pattern: the member name plus Specified.
                Return Me.returnTransitAndCommitFieldSpecified
            End Get
            Set
                Me.returnTransitAndCommitFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CarrierCodes")> _
        Public Property CarrierCodes() As CarrierCodeType()
            Get
                Return Me.carrierCodesField
            End Get
            Set
                Me.carrierCodesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VariableOptions")> _
        Public Property VariableOptions() As ServiceOptionType()
            Get
                Return Me.variableOptionsField
            End Get
            Set
                Me.variableOptionsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set
                Me.consolidationKeyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedShipment() As RequestedShipment
            Get
                Return Me.requestedShipmentField
            End Get
            Set
                ' Setters store values as given. What goes on the wire is whatever the object
                ' graph holds when getRates serializes it.
                Me.requestedShipmentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class WebAuthenticationDetail

        ''' <summary>
        ''' Parent and user credentials share the same two-field type, and either one left Nothing
        ''' is omitted from the request.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class WebAuthenticationCredential

        Private keyField As String

        Private passwordField As String

        '''<remarks/>
        Public Property Key() As String
            Get
                ' Key and Password are plain strings with no flags, written as child elements only
                ' when they are not Nothing.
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

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class PackageRateDetail

        ''' <remarks/>
        Private rateTypeField AS ReturnedRateType
        
        ''' <remarks/>
        Private rateTypeFieldSpecified As boolean
        
        ''' <remarks/>
        Private ratedWeightMethodField AS RatedWeightMethod
        
        ''' <remarks/>
        Private ratedWeightMethodFieldSpecified As boolean
        
        ''' <remarks/>
        Private minimumChargeTypeField AS MinimumChargeType
        
        ''' <remarks/>
        Private minimumChargeTypeFieldSpecified As boolean
        
        ''' <remarks/>
        Private billingWeightField As Weight
        
        ''' <remarks/>
        Private dimWeightField As Weight
        
        ''' <remarks/>
        Private oversizeWeightField As Weight
        
        ''' <remarks/>
        Private baseChargeField As Money
        
        ''' <remarks/>
        Private totalFreightDiscountsField As Money
        
        ''' <remarks/>
        Private netFreightField As Money
        
        ''' <remarks/>
        Private totalSurchargesField As Money
        
        ''' <remarks/>
        Private netFedExChargeField As Money
        
        ''' <remarks/>
        Private totalTaxesField As Money
        
        ''' <remarks/>
        Private netChargeField As Money
        
        ''' <remarks/>
        Private totalRebatesField As Money
        
        ''' <remarks/>
        Private freightDiscountsField() As RateDiscount
        
        ''' <remarks/>
        Private rebatesField() As Rebate
        
        ''' <remarks/>
        Private surchargesField() As Surcharge
        
        ''' <remarks/>
        Private taxesField() As Tax
        
        ''' <remarks/>
        Private variableHandlingChargesField As VariableHandlingCharges
        
        '''<remarks/>
    Public Property RateType As ReturnedRateType
        Get
            ' Per-package rate breakdown read from replies. Its three enum members each pair with
            ' a Specified flag, because an enum is a value type whose zero default would otherwise
            ' look like a real value.
            Return Me.rateTypeField
        End Get
        Set
            Me.rateTypeField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property RateTypeSpecified As boolean
        Get
            ' XmlSerializer sets this to True when it reads a RateType element, so False means the
            ' reply carried none and RateType is only its zero default.
            Return Me.rateTypeFieldSpecified
        End Get
        Set
            Me.rateTypeFieldSpecified = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property RatedWeightMethod As RatedWeightMethod
        Get
            Return Me.ratedWeightMethodField
        End Get
        Set
            Me.ratedWeightMethodField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property RatedWeightMethodSpecified As boolean
        Get
            Return Me.ratedWeightMethodFieldSpecified
        End Get
        Set
            Me.ratedWeightMethodFieldSpecified = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property MinimumChargeType As MinimumChargeType
        Get
            ' Check MinimumChargeTypeSpecified before relying on this value, for the same reason
            ' as RateType.
            Return Me.minimumChargeTypeField
        End Get
        Set
            Me.minimumChargeTypeField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property MinimumChargeTypeSpecified As boolean
        Get
            Return Me.minimumChargeTypeFieldSpecified
        End Get
        Set
            Me.minimumChargeTypeFieldSpecified = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property BillingWeight As Weight
        Get
            ' The three Weight members are references. Each is Nothing when the reply had no such
            ' element, so test it before reading Value.
            Return Me.billingWeightField
        End Get
        Set
            Me.billingWeightField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property DimWeight As Weight
        Get
            Return Me.dimWeightField
        End Get
        Set
            Me.dimWeightField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property OversizeWeight As Weight
        Get
            Return Me.oversizeWeightField
        End Get
        Set
            Me.oversizeWeightField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property BaseCharge As Money
        Get
            ' Each Money member is an independent object; this class does no arithmetic between
            ' them, and no total is derived from the others here.
            Return Me.baseChargeField
        End Get
        Set
            Me.baseChargeField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property TotalFreightDiscounts As Money
        Get
            Return Me.totalFreightDiscountsField
        End Get
        Set
            Me.totalFreightDiscountsField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property NetFreight As Money
        Get
            Return Me.netFreightField
        End Get
        Set
            Me.netFreightField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property TotalSurcharges As Money
        Get
            Return Me.totalSurchargesField
        End Get
        Set
            Me.totalSurchargesField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property NetFedExCharge As Money
        Get
            Return Me.netFedExChargeField
        End Get
        Set
            Me.netFedExChargeField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property TotalTaxes As Money
        Get
            Return Me.totalTaxesField
        End Get
        Set
            Me.totalTaxesField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property NetCharge As Money
        Get
            Return Me.netChargeField
        End Get
        Set
            Me.netChargeField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property TotalRebates As Money
        Get
            Return Me.totalRebatesField
        End Get
        Set
            Me.totalRebatesField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlElementAttribute("FreightDiscounts")>
    Public Property FreightDiscounts As RateDiscount()
        Get
            ' Repeated FreightDiscounts elements map onto this array. Code that reads it should
            ' allow for Nothing when the reply lists no discounts.
            Return Me.freightDiscountsField
        End Get
        Set
            Me.freightDiscountsField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlElementAttribute("Rebates")>
    Public Property Rebates As Rebate()
        Get
            Return Me.rebatesField
        End Get
        Set
            Me.rebatesField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlElementAttribute("Surcharges")>
    Public Property Surcharges As Surcharge()
        Get
            Return Me.surchargesField
        End Get
        Set
            Me.surchargesField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlElementAttribute("Taxes")>
    Public Property Taxes As Tax()
        Get
            Return Me.taxesField
        End Get
        Set
            Me.taxesField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property VariableHandlingCharges As VariableHandlingCharges
        Get
            ' A single nested object rather than an array, so it is Nothing when absent.
            Return Me.variableHandlingChargesField
        End Get
        Set
            Me.variableHandlingChargesField = value
        End Set
    End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class Weight

        ''' <remarks/>
        Private unitsField AS WeightUnits
        
        ''' <remarks/>
        Private unitsFieldSpecified As boolean
        
        ''' <remarks/>
        Private valueField AS decimal
        
        ''' <remarks/>
        Private valueFieldSpecified As boolean
        
        '''<remarks/>
    Public Property Units As WeightUnits
        Get
            ' Both members of Weight are value types, so each needs its flag. A Weight sent with
            ' Value 2.5 but ValueSpecified False carries no Value element.
            Return Me.unitsField
        End Get
        Set
            Me.unitsField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property UnitsSpecified As boolean
        Get
            ' Set this to True alongside Units. A request that assigns only Units leaves the flag
            ' False and omits the unit.
            Return Me.unitsFieldSpecified
        End Get
        Set
            Me.unitsFieldSpecified = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Value As decimal
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property ValueSpecified As boolean
        Get
            ' On a reply, False here means the weight element had no Value, even though Value
            ' reads as 0.
            Return Me.valueFieldSpecified
        End Get
        Set
            Me.valueFieldSpecified = value
        End Set
    End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class Money

        ''' <remarks/>
        Private currencyField AS string
        
        ''' <remarks/>
        Private amountField AS decimal
        
        ''' <remarks/>
        Private amountFieldSpecified As boolean
        
        '''<remarks/>
    Public Property Currency As string
        Get
            ' Currency is a string, so Nothing alone omits it; only Amount, a Decimal, needs a
            ' flag.
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Amount As decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property AmountSpecified As boolean
        Get
            ' For outgoing data this must be True or the amount is dropped. On replies it shows
            ' whether an Amount element was present, since a missing one reads as 0.
            Return Me.amountFieldSpecified
        End Get
        Set
            Me.amountFieldSpecified = value
        End Set
    End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class RateDiscount

        ''' <remarks/>
        Private rateDiscountTypeField As RateDiscountType
        
        ''' <remarks/>
        Private rateDiscountTypeFieldSpecified As Boolean
        
        ''' <remarks/>
        Private descriptionField As String
        
        ''' <remarks/>
        Private amountField As Money
        
        ''' <remarks/>
        Private percentField As decimal
        
        ''' <remarks/>
        Private percentFieldSpecified As Boolean
        
        ''' <remarks/>
    Public Property RateDiscountType As RateDiscountType
        Get
            ' Discount entry. The enum type and Percent carry flags, while Description and the
            ' nested Money amount are omitted simply by being Nothing.
            Return Me.rateDiscountTypeField
        End Get
        Set
            Me.rateDiscountTypeField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property RateDiscountTypeSpecified As Boolean
        Get
            Return Me.rateDiscountTypeFieldSpecified
        End Get
        Set
            Me.rateDiscountTypeFieldSpecified = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Amount As Money
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Percent As decimal
        Get
            Return Me.percentField
        End Get
        Set
            Me.percentField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property PercentSpecified As Boolean
        Get
            ' A Percent of 0 can be told apart from an absent one only through this flag.
            Return Me.percentFieldSpecified
        End Get
        Set
            Me.percentFieldSpecified = value
        End Set
    End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class Rebate

        ''' <remarks/>
        Private rebateTypeField As RebateType
        
        ''' <remarks/>
        Private rebateTypeFieldSpecified As Boolean
        
        ''' <remarks/>
        Private descriptionField As String
        
        ''' <remarks/>
        Private amountField As Money
        
        ''' <remarks/>
        Private percentField As Decimal
        
        ''' <remarks/>
        Private percentFieldSpecified As Boolean
        
        ''' <remarks/>
    Public Property RebateType As RebateType
        Get
            ' Same shape as RateDiscount, with RebateType in place of the discount type. The two
            ' share no base class, so code that handles both must treat them separately.
            Return Me.rebateTypeField
        End Get
        Set
            Me.rebateTypeField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property RebateTypeSpecified As Boolean
        Get
            Return Me.rebateTypeFieldSpecified
        End Get
        Set
            Me.rebateTypeFieldSpecified = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Amount As Money
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Percent As Decimal
        Get
            Return Me.percentField
        End Get
        Set
            Me.percentField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property PercentSpecified As Boolean
        Get
            ' As with discounts, read Percent only when this flag is True.
            Return Me.percentFieldSpecified
        End Get
        Set
            Me.percentFieldSpecified = value
        End Set
    End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class Surcharge

        ''' <remarks/>
        Private surchargeTypeField As SurchargeType
        
        ''' <remarks/>
        Private surchargeTypeFieldSpecified As Boolean
        
        ''' <remarks/>
        Private levelField As SurchargeLevelType
        
        ''' <remarks/>
        Private levelFieldSpecified As Boolean
        
        ''' <remarks/>
        Private descriptionField As String
        
        ''' <remarks/>
        Private amountField As Money
        
        ''' <remarks/>
    Public Property SurchargeType As SurchargeType
        Get
            ' Has two flagged enums, SurchargeType and Level, and no Percent; the charge is held
            ' only in the nested Money.
            Return Me.surchargeTypeField
        End Get
        Set
            Me.surchargeTypeField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnore()>
    Public Property SurchargeTypeSpecified As Boolean
        Get
            ' XmlIgnore is the short form of the XmlIgnoreAttribute used elsewhere and has the
            ' same effect.
            Return Me.surchargeTypeFieldSpecified
        End Get
        Set
            Me.surchargeTypeFieldSpecified = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Level As SurchargeLevelType
        Get
            Return Me.levelField
        End Get
        Set
            Me.levelField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnore()>
    Public Property LevelSpecified As Boolean
        Get
            ' False on a reply means no Level element arrived, leaving Level at its zero default.
            Return Me.levelFieldSpecified
        End Get
        Set
            Me.levelFieldSpecified = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Amount As Money
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> _
    Public Class Tax

        ''' <remarks/>
        Private taxTypeField As TaxType
        
        ''' <remarks/>
        Private taxTypeFieldSpecified As boolean
        
        ''' <remarks/>
        Private descriptionField As String
        
        ''' <remarks/>
        Private amountField As Money
        
        ''' <remarks/>
    Public Property TaxType As TaxType
        Get
            ' Smallest of the charge entries: one flagged enum plus an optional Description and
            ' Amount.
            Return Me.taxTypeField
        End Get
        Set
            Me.taxTypeField = value
        End Set
    End Property
        
        '''<remarks/>
        <Xml.Serialization.XmlIgnoreAttribute()>
    Public Property TaxTypeSpecified As Boolean
        Get
            Return Me.taxTypeFieldSpecified
        End Get
        Set
            Me.taxTypeFieldSpecified = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
        
        '''<remarks/>
    Public Property Amount As Money
        Get
            ' Amount is Nothing when the reply had no Amount element. Even when present, its own
            ' AmountSpecified says whether the number was sent.
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
    End Class

End Namespace
