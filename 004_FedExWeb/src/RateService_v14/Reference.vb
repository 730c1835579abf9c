Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RateService_v14
    
    ''' <summary>
    ''' SOAP client for the rate binding in the rate XML namespace. It adds tracking of
    ''' UseDefaultCredentials, so that Windows credentials switched on automatically for a local
    ''' endpoint are switched off again if the endpoint moves elsewhere.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RateServiceSoapBinding", [Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RateService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first async call and reused, so every getRatesAsync shares one completion
        ''' delegate.
        ''' </summary>
        Private getRatesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor itself turned default credentials on for a local URL.
        ''' Any explicit UseDefaultCredentials assignment, or a non-local URL at construction, makes
        ''' it True. After that, Url changes never touch credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings. Editing the setting affects instances
            ' created afterwards, not existing ones.
            Me.Url = Global.FedExWeb.My.MySettings.Default.FedExWeb_RateService_v14_RateService
            ' A localhost URL on a port of 1024 or above switches on the current Windows
            ' credentials automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local URL, credentials are left as the base default and treated as
                ' chosen. The Url setter therefore will not change them later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Assigns MyBase, not Me. The shadowing setter would otherwise mark the choice
                    ' as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows, not Overrides. Assignments made through a SoapHttpClientProtocol-typed
        ''' reference skip this setter and leave the tracking flag unchanged.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any caller assignment, even one that repeats the current value, stops the Url
                ' setter from changing credentials.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event getRatesCompleted As getRatesCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fedex.com/ws/rate/v18/getRates", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRates(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://fedex.com/ws/rate/v18")> ByVal RateRequest As RateRequest) As <System.Xml.Serialization.XmlElementAttribute("RateReply", [Namespace]:="http://fedex.com/ws/rate/v18")> RateReply
            ' Blocks until the reply arrives. With Bare parameter style, RateRequest itself
            ' becomes the SOAP body element. A SOAP fault from the service is thrown as
            ' SoapException, not returned. The single return value is at index 0.
            Dim results() As Object = Me.Invoke("getRates", New Object() {RateRequest})
            Return CType(results(0),RateReply)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRatesAsync(ByVal RateRequest As RateRequest)
            ' With a Nothing user state, this call cannot be told apart from others when
            ' completing or cancelling.
            Me.getRatesAsync(RateRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRatesAsync(ByVal RateRequest As RateRequest, ByVal userState As Object)
            ' Set once, before the first InvokeAsync, so that the completion callback is never
            ' Nothing.
            If (Me.getRatesOperationCompleted Is Nothing) Then
                Me.getRatesOperationCompleted = AddressOf Me.OngetRatesOperationCompleted
            End If
            ' Returns immediately. A non-Nothing userState that is already in use by an
            ' outstanding call makes InvokeAsync throw InvalidOperationException, so concurrent
            ' calls need distinct state objects.
            Me.InvokeAsync("getRates", New Object() {RateRequest}, Me.getRatesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRatesOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the reply and any error are discarded silently.
            If (Not (Me.getRatesCompletedEvent) Is Nothing) Then
                ' InvokeAsync always completes with InvokeCompletedEventArgs, so this cast holds
                ' for callbacks set up by getRatesAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. Handlers read
                ' the reply through Result, which throws when the call failed or was cancelled.
                RaiseEvent getRatesCompleted(Me, New getRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Pass the same object that was given to getRatesAsync. Cancelling is matched by that
            ' state object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for a localhost host on a port of 1024 or above. Such endpoints are
        ''' the only ones that get automatic default credentials.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before Uri parsing, so a constructor with no configured
            ' URL does not throw here.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException. The exception propagates out
            ' of the constructor and the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The host comparison ignores case, so "LOCALHOST" matches. Port 8080 qualifies and
            ' port 80 does not. An IP loopback address never counts, because only the host name is
            ' compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Maps to the RateRequest type and is sent as the whole SOAP body. Every member is optional at
    ''' the XML level and is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RateRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        ''' <summary>
        ''' Even True is not sent unless ReturnTransitAndCommitSpecified is also True.
        ''' </summary>
        Private returnTransitAndCommitField As Boolean
        
        Private returnTransitAndCommitFieldSpecified As Boolean
        
        ''' <summary>
        ''' CarrierCodes and VariableOptions are written as flat repeated elements. A Nothing or
        ''' empty array sends none.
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
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReturnTransitAndCommitSpecified() As Boolean
            Get
                Return Me.returnTransitAndCommitFieldSpecified
            End Get
            Set
                Me.returnTransitAndCommitFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CarrierCodes")>  _
        Public Property CarrierCodes() As CarrierCodeType()
            Get
                Return Me.carrierCodesField
            End Get
            Set
                Me.carrierCodesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VariableOptions")>  _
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
                Me.requestedShipmentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps to the WebAuthenticationDetail type. ParentCredential and UserCredential each carry
    ''' their own Key and Password, and either one is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class WebAuthenticationDetail
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class WebAuthenticationCredential
        
        ''' <summary>
        ''' Key and Password are written into the request body as plain element text. Whether they
        ''' are protected in transit depends only on the scheme of Url.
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
    
    ''' <summary>
    ''' Per-package charges read from a reply. Any Money or Weight member is Nothing when the reply
    ''' left that element out, so check for Nothing before reading Amount or Value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class PackageRateDetail
        
        Private rateTypeField As ReturnedRateType
        
        ''' <summary>
        ''' When this is False, RateType holds the enum default, not a value from the reply. The
        ''' same applies to RatedWeightMethodSpecified and MinimumChargeTypeSpecified.
        ''' </summary>
        Private rateTypeFieldSpecified As Boolean
        
        Private ratedWeightMethodField As RatedWeightMethod
        
        Private ratedWeightMethodFieldSpecified As Boolean
        
        Private minimumChargeTypeField As MinimumChargeType
        
        Private minimumChargeTypeFieldSpecified As Boolean
        
        Private billingWeightField As Weight
        
        Private dimWeightField As Weight
        
        Private oversizeWeightField As Weight
        
        Private baseChargeField As Money
        
        Private totalFreightDiscountsField As Money
        
        Private netFreightField As Money
        
        Private totalSurchargesField As Money
        
        Private netFedExChargeField As Money
        
        Private totalTaxesField As Money
        
        Private netChargeField As Money
        
        Private totalRebatesField As Money
        
        ''' <summary>
        ''' The four arrays are Nothing, not empty, when the reply has no entries of that kind.
        ''' Check for Nothing before looping.
        ''' </summary>
        Private freightDiscountsField() As RateDiscount
        
        Private rebatesField() As Rebate
        
        Private surchargesField() As Surcharge
        
        Private taxesField() As Tax
        
        Private variableHandlingChargesField As VariableHandlingCharges
        
        '''<remarks/>
        Public Property RateType() As ReturnedRateType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeSpecified() As Boolean
            Get
                Return Me.rateTypeFieldSpecified
            End Get
            Set
                Me.rateTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RatedWeightMethod() As RatedWeightMethod
            Get
                Return Me.ratedWeightMethodField
            End Get
            Set
                Me.ratedWeightMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RatedWeightMethodSpecified() As Boolean
            Get
                Return Me.ratedWeightMethodFieldSpecified
            End Get
            Set
                Me.ratedWeightMethodFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MinimumChargeType() As MinimumChargeType
            Get
                Return Me.minimumChargeTypeField
            End Get
            Set
                Me.minimumChargeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MinimumChargeTypeSpecified() As Boolean
            Get
                Return Me.minimumChargeTypeFieldSpecified
            End Get
            Set
                Me.minimumChargeTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingWeight() As Weight
            Get
                Return Me.billingWeightField
            End Get
            Set
                Me.billingWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DimWeight() As Weight
            Get
                Return Me.dimWeightField
            End Get
            Set
                Me.dimWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OversizeWeight() As Weight
            Get
                Return Me.oversizeWeightField
            End Get
            Set
                Me.oversizeWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BaseCharge() As Money
            Get
                Return Me.baseChargeField
            End Get
            Set
                Me.baseChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalFreightDiscounts() As Money
            Get
                Return Me.totalFreightDiscountsField
            End Get
            Set
                Me.totalFreightDiscountsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetFreight() As Money
            Get
                Return Me.netFreightField
            End Get
            Set
                Me.netFreightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalSurcharges() As Money
            Get
                Return Me.totalSurchargesField
            End Get
            Set
                Me.totalSurchargesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetFedExCharge() As Money
            Get
                Return Me.netFedExChargeField
            End Get
            Set
                Me.netFedExChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalTaxes() As Money
            Get
                Return Me.totalTaxesField
            End Get
            Set
                Me.totalTaxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetCharge() As Money
            Get
                Return Me.netChargeField
            End Get
            Set
                Me.netChargeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRebates() As Money
            Get
                Return Me.totalRebatesField
            End Get
            Set
                Me.totalRebatesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FreightDiscounts")>  _
        Public Property FreightDiscounts() As RateDiscount()
            Get
                Return Me.freightDiscountsField
            End Get
            Set
                Me.freightDiscountsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Rebates")>  _
        Public Property Rebates() As Rebate()
            Get
                Return Me.rebatesField
            End Get
            Set
                Me.rebatesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Surcharges")>  _
        Public Property Surcharges() As Surcharge()
            Get
                Return Me.surchargesField
            End Get
            Set
                Me.surchargesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Taxes")>  _
        Public Property Taxes() As Tax()
            Get
                Return Me.taxesField
            End Get
            Set
                Me.taxesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableHandlingCharges() As VariableHandlingCharges
            Get
                Return Me.variableHandlingChargesField
            End Get
            Set
                Me.variableHandlingChargesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps to the Weight type. Value is a Decimal, so it keeps the reply's decimal places without
    ''' binary rounding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Weight
        
        Private unitsField As WeightUnits
        
        Private unitsFieldSpecified As Boolean
        
        Private valueField As Decimal
        
        ''' <summary>
        ''' A Value of 0 with ValueSpecified False means no value was given, not zero weight. In a
        ''' request, Value is not sent unless this is True.
        ''' </summary>
        Private valueFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Units() As WeightUnits
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property UnitsSpecified() As Boolean
            Get
                Return Me.unitsFieldSpecified
            End Get
            Set
                Me.unitsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ValueSpecified() As Boolean
            Get
                Return Me.valueFieldSpecified
            End Get
            Set
                Me.valueFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps to the Money type. Currency is omitted when Nothing. Amount is a Decimal and keeps
    ''' exact cents.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Money
        
        Private currencyField As String
        
        Private amountField As Decimal
        
        ''' <summary>
        ''' In a request, Amount is sent only when AmountSpecified is True. In a reply, False means
        ''' no amount was given, even though Amount reads as 0.
        ''' </summary>
        Private amountFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps to the RateDiscount type. A discount may carry an amount, a percent or both. Percent is
    ''' meaningful only when PercentSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class RateDiscount
        
        Private rateDiscountTypeField As RateDiscountType
        
        Private rateDiscountTypeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        Private percentField As Decimal
        
        Private percentFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RateDiscountType() As RateDiscountType
            Get
                Return Me.rateDiscountTypeField
            End Get
            Set
                Me.rateDiscountTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateDiscountTypeSpecified() As Boolean
            Get
                Return Me.rateDiscountTypeFieldSpecified
            End Get
            Set
                Me.rateDiscountTypeFieldSpecified = value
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
        
        '''<remarks/>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps to the Rebate type. It has the same shape as RateDiscount, and Percent likewise counts
    ''' only when PercentSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Rebate
        
        Private rebateTypeField As RebateType
        
        Private rebateTypeFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        Private percentField As Decimal
        
        Private percentFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property RebateType() As RebateType
            Get
                Return Me.rebateTypeField
            End Get
            Set
                Me.rebateTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RebateTypeSpecified() As Boolean
            Get
                Return Me.rebateTypeFieldSpecified
            End Get
            Set
                Me.rebateTypeFieldSpecified = value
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
        
        '''<remarks/>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Percent() As Decimal
            Get
                Return Me.percentField
            End Get
            Set
                Me.percentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property PercentSpecified() As Boolean
            Get
                Return Me.percentFieldSpecified
            End Get
            Set
                Me.percentFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Maps to the Surcharge type. SurchargeType and Level each come with their own Specified flag,
    ''' and Amount is Nothing when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v18")>  _
    Public Class Surcharge
        
        Private surchargeTypeField As SurchargeType
        
        Private surchargeTypeFieldSpecified As Boolean
        
        Private levelField As SurchargeLevelType
        
        Private levelFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private amountField As Money
        
        '''<remarks/>
        Public Property SurchargeType() As SurchargeType
            Get
                Return Me.surchargeTypeField
            End Get
            Set
                Me.surchargeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SurchargeTypeSpecified() As Boolean
            Get
                Return Me.surchargeTypeFieldSpecified
            End Get
            Set
                Me.surchargeTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Level() As SurchargeLevelType
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LevelSpecified() As Boolean
            Get
                Return Me.levelFieldSpecified
            End Get
            Set
                Me.levelFieldSpecified = value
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
        
        '''<remarks/>
        Public Property Amount() As Money
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
End Namespace
