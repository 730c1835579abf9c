Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EwsLabelService

    ''' <summary>
    ''' The binding name, the XmlInclude list and every SOAP action in this class must agree with
    ''' the service description. XmlInclude registers DataValidator and DataValidator1 with the
    ''' serializer, so instances of them can be written and read where a member is declared with a
    ''' base type. DebuggerStepThrough makes the debugger step over these members, so a breakpoint
    ''' has to be set inside them on purpose.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EwsLabelServiceSoap", [Namespace]:="www.envmgr.com/LabelService"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DataValidator)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DataValidator1))>  _
    Public Class EwsLabelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' One callback field per operation. Each is filled the first time its Async method runs
        ''' and is never cleared.
        ''' </summary>
        Private ResetSuspendedAccountOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Holds OnResetSuspendedAccountXMLOperationCompleted once set. It is kept apart from the
        ''' typed field so that string-form completions raise only
        ''' ResetSuspendedAccountXMLCompleted.
        ''' </summary>
        Private ResetSuspendedAccountXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Bound to OnGetChallengeQuestionOperationCompleted on the first GetChallengeQuestionAsync
        ''' call and reused by every later call of that operation.
        ''' </summary>
        Private GetChallengeQuestionOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Serves only GetChallengeQuestionXMLAsync. Its target raises
        ''' GetChallengeQuestionXMLCompleted, not the typed event.
        ''' </summary>
        Private GetChallengeQuestionXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for typed GetAccountStatusAsync calls. It stays Nothing until the first such
        ''' call, so a client that never goes async never allocates it.
        ''' </summary>
        Private GetAccountStatusOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Bound to OnGetAccountStatusXMLOperationCompleted on first use. It is shared by all
        ''' concurrent string-form account status calls on this instance.
        ''' </summary>
        Private GetAccountStatusXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Completion delegate for GetPostageLabelAsync. Overlapping label requests all report
        ''' through this one delegate and are told apart only by userState.
        ''' </summary>
        Private GetPostageLabelOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Completion delegate for GetPostageLabelXMLAsync, separate from the typed label delegate
        ''' above.
        ''' </summary>
        Private GetPostageLabelXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Used by GetVersionAsync, whose calls send no arguments, so userState is the only thing
        ''' that tells two calls apart.
        ''' </summary>
        Private GetVersionOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Used by GetVersionXMLAsync. Its target raises GetVersionXMLCompleted.
        ''' </summary>
        Private GetVersionXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Bound to OnVoideVSLabelOperationCompleted. The field name carries the same VoideVSLabel
        ''' spelling as the operation.
        ''' </summary>
        Private VoideVSLabelOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' String-form void delegate, bound to OnVoideVSLabelXMLOperationCompleted on first use.
        ''' </summary>
        Private VoideVSLabelXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for BuyPostageAsync. It routes every typed BuyPostage completion to
        ''' BuyPostageCompleted.
        ''' </summary>
        Private BuyPostageOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for BuyPostageXMLAsync. It routes string-form completions to
        ''' BuyPostageXMLCompleted.
        ''' </summary>
        Private BuyPostageXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Created on the first CalculateDdpRateAsync call and then reused for that operation.
        ''' </summary>
        Private CalculateDdpRateOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Created on the first CalculateDdpRateXMLAsync call. It is independent of the typed rate
        ''' delegate.
        ''' </summary>
        Private CalculateDdpRateXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Completion delegate for the singular CalculatePostageRate operation. The plural
        ''' CalculatePostageRates operation has its own field below.
        ''' </summary>
        Private CalculatePostageRateOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Completion delegate for CalculatePostageRateXMLAsync.
        ''' </summary>
        Private CalculatePostageRateXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Bound to OnGetExtraServiceRatesOperationCompleted on the first GetExtraServiceRatesAsync
        ''' call.
        ''' </summary>
        Private GetExtraServiceRatesOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Bound to OnGetExtraServiceRatesXMLOperationCompleted on the first string-form call.
        ''' </summary>
        Private GetExtraServiceRatesXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetPicNumberAsync completions.
        ''' </summary>
        Private GetPicNumberOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Cased "Xml" to match GetPicNumberXmlAsync and OnGetPicNumberXmlOperationCompleted, which
        ''' use the same casing.
        ''' </summary>
        Private GetPicNumberXmlOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for SetAccountFeatureOptInAsync. Its target raises
        ''' SetAccountFeatureOptInCompleted.
        ''' </summary>
        Private SetAccountFeatureOptInOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for SetAccountFeatureOptInXMLAsync. Its target raises
        ''' SetAccountFeatureOptInXMLCompleted.
        ''' </summary>
        Private SetAccountFeatureOptInXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Named after the "Information" method, even though the request and response types say
        ''' "Info".
        ''' </summary>
        Private UpdatePaymentInformationOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' String-form counterpart of the payment update delegate, bound on the first
        ''' UpdatePaymentInformationXMLAsync call.
        ''' </summary>
        Private UpdatePaymentInformationXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for ChangePassPhraseAsync completions.
        ''' </summary>
        Private ChangePassPhraseOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for ChangePassPhraseXMLAsync completions.
        ''' </summary>
        Private ChangePassPhraseXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Plural rate operation delegate. Mixing it up with the singular field above would send
        ''' completions to the wrong event.
        ''' </summary>
        Private CalculatePostageRatesOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' String-form plural rate delegate, bound to OnCalculatePostageRatesXMLOperationCompleted.
        ''' </summary>
        Private CalculatePostageRatesXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for CloseAccountAsync. Its handler receives a SetPendingCloseAccountResponse
        ''' result.
        ''' </summary>
        Private CloseAccountOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for CloseAccountXMLAsync.
        ''' </summary>
        Private CloseAccountXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for CreateDhlgmManifestAsync completions.
        ''' </summary>
        Private CreateDhlgmManifestOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for CreateDhlgmManifestXMLAsync completions.
        ''' </summary>
        Private CreateDhlgmManifestXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for HandleDHLeCManifestAsync completions. The mixed casing matches the method.
        ''' </summary>
        Private HandleDHLeCManifestOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for HandleDHLeCManifestXMLAsync completions.
        ''' </summary>
        Private HandleDHLeCManifestXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for StatusRequestAsync. Its handler sees PackageStatusResponse data.
        ''' </summary>
        Private StatusRequestOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for StatusRequestXMLAsync.
        ''' </summary>
        Private StatusRequestXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetRetailAccountsAsync completions.
        ''' </summary>
        Private GetRetailAccountsOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetRetailAccountsXMLAsync completions.
        ''' </summary>
        Private GetRetailAccountsXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetUserSignUpAsync completions.
        ''' </summary>
        Private GetUserSignUpOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetUserSignUpXMLAsync completions.
        ''' </summary>
        Private GetUserSignUpXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetTransactionsListingAsync completions.
        ''' </summary>
        Private GetTransactionsListingOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetTransactionsListingXMLAsync completions.
        ''' </summary>
        Private GetTransactionsListingXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' One of four pickup delegates: change, availability, plain and cancel. Each reports to
        ''' its own event.
        ''' </summary>
        Private GetPackagePickupChangeOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' String-form pickup change delegate.
        ''' </summary>
        Private GetPackagePickupChangeXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetPackagePickupAvailabilityAsync completions.
        ''' </summary>
        Private GetPackagePickupAvailabilityOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetPackagePickupAvailabilityXMLAsync completions.
        ''' </summary>
        Private GetPackagePickupAvailabilityXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for the plain GetPackagePickupAsync operation.
        ''' </summary>
        Private GetPackagePickupOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetPackagePickupXMLAsync completions.
        ''' </summary>
        Private GetPackagePickupXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetPackagePickupCancelAsync completions.
        ''' </summary>
        Private GetPackagePickupCancelOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetPackagePickupCancelXMLAsync completions.
        ''' </summary>
        Private GetPackagePickupCancelXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetPostageRateTableAsync. It is separate from CalculatePostageRate's even
        ''' though both send PostageRateRequest.
        ''' </summary>
        Private GetPostageRateTableOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetPostageRateTableXMLAsync completions.
        ''' </summary>
        Private GetPostageRateTableXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetSCANAsync completions.
        ''' </summary>
        Private GetSCANOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetSCANXMLAsync completions.
        ''' </summary>
        Private GetSCANXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetRefundAsync completions.
        ''' </summary>
        Private GetRefundOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Delegate for GetRefundXMLAsync, the last of the per-operation callback fields.
        ''' </summary>
        Private GetRefundXMLOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Records whether the credential setting counts as chosen. It is set True by the caller
        ''' through UseDefaultCredentials, or by the constructor when the Url is not local. While it
        ''' is False, moving Url from a local address to a remote one turns default credentials off.
        ''' A remote host is then not sent the current Windows user's credentials unless the caller
        ''' set UseDefaultCredentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' The endpoint is read from application settings when the instance is built. Default
        ''' credentials start on only when that endpoint is local.
        ''' </summary>
        Public Sub New()
            ' Runs the SoapHttpClientProtocol constructor before any property is touched, so the
            ' Url and credential assignments below act on an initialised base.
            MyBase.New
            ' Goes through the shadowing Url setter while useDefaultCredentialsSetExplicitly still
            ' holds False. The setting's value is read once, so changing the setting later affects
            ' only instances created after the change.
            Me.Url = My.MySettings.Default.EndiciaWeb_EwsLabelService_EwsLabelService
            ' Local means host name "localhost" on port 1024 or above, as decided by
            ' IsLocalFileSystemWebService.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowing property sets useDefaultCredentialsSetExplicitly
                ' to True as a side effect, which is why the next step puts it back to False.
                Me.UseDefaultCredentials = true
                ' Left unmarked, so assigning a remote Url later switches these default
                ' credentials off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the current setting is treated as chosen. No later Url
                ' change will alter it unless the caller sets it again.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Declared Shadows, not Overrides. Code that holds this object as SoapHttpClientProtocol
        ''' or WebClientProtocol sets the base Url directly and bypasses the credential handling
        ''' below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter adds nothing: reading through this property or through a base-typed
                ' reference gives the same value.
                Return MyBase.Url
            End Get
            Set
                ' The test reads MyBase.Url, which still holds the previous value, and fires only
                ' on a local-to-remote move with no explicit choice. Example: from a localhost Url
                ' on port 8080 to a remote host turns credentials off. From localhost on port 80
                ' nothing changes, because the old Url never counted as local.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Sets the base property directly. Going through Me.UseDefaultCredentials
                    ' would also set useDefaultCredentialsSetExplicitly to True, and later Url
                    ' changes would stop adjusting the credentials.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned last because the test above needs the previous Url. Moving this line
                ' first would compare the new Url with itself, and the local-to-remote case would
                ' never be seen.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Also Shadows. Setting the credentials through a base-typed reference changes them
        ''' without marking them as chosen, so a later Url change may still reset them.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reads straight from the base. The explicit-choice flag affects only what the Url
                ' setter does, never what is returned here.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base is written before the flag is raised. If an exception stopped the base
                ' assignment, the flag would stay as it was.
                MyBase.UseDefaultCredentials = value
                ' Any assignment, True or False, counts as a choice. From then on Url changes
                ' never touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named
        ''' ResetSuspendedAccountCompletedEvent, and OnResetSuspendedAccountOperationCompleted tests
        ''' that field before raising.
        ''' </summary>
        Public Event ResetSuspendedAccountCompleted As ResetSuspendedAccountCompletedEventHandler

        ''' <summary>
        ''' Raised only for ResetSuspendedAccountXMLAsync calls. Typed-form calls never reach it.
        ''' </summary>
        Public Event ResetSuspendedAccountXMLCompleted As ResetSuspendedAccountXMLCompletedEventHandler

        ''' <summary>
        ''' Raised from OnGetChallengeQuestionOperationCompleted with this client as sender and the
        ''' call's userState in the arguments.
        ''' </summary>
        Public Event GetChallengeQuestionCompleted As GetChallengeQuestionCompletedEventHandler

        ''' <summary>
        ''' String-form challenge question completions arrive here, not on
        ''' GetChallengeQuestionCompleted.
        ''' </summary>
        Public Event GetChallengeQuestionXMLCompleted As GetChallengeQuestionXMLCompletedEventHandler

        ''' <summary>
        ''' Typed account status completions. The arguments carry Error and Cancelled alongside
        ''' Results.
        ''' </summary>
        Public Event GetAccountStatusCompleted As GetAccountStatusCompletedEventHandler

        ''' <summary>
        ''' String-form account status completions.
        ''' </summary>
        Public Event GetAccountStatusXMLCompleted As GetAccountStatusXMLCompletedEventHandler

        ''' <summary>
        ''' Label completions from GetPostageLabelAsync. A failed request shows up in the arguments'
        ''' Error, not as a thrown exception.
        ''' </summary>
        Public Event GetPostageLabelCompleted As GetPostageLabelCompletedEventHandler

        ''' <summary>
        ''' Label completions from GetPostageLabelXMLAsync only.
        ''' </summary>
        Public Event GetPostageLabelXMLCompleted As GetPostageLabelXMLCompletedEventHandler

        ''' <summary>
        ''' Raised for GetVersionAsync. Since no request is sent, userState is the only per-call
        ''' context.
        ''' </summary>
        Public Event GetVersionCompleted As GetVersionCompletedEventHandler

        ''' <summary>
        ''' Raised for GetVersionXMLAsync.
        ''' </summary>
        Public Event GetVersionXMLCompleted As GetVersionXMLCompletedEventHandler

        ''' <summary>
        ''' Carries the VoideVSLabel spelling, as does its hidden backing field
        ''' VoideVSLabelCompletedEvent.
        ''' </summary>
        Public Event VoideVSLabelCompleted As VoideVSLabelCompletedEventHandler

        ''' <summary>
        ''' String-form void completions.
        ''' </summary>
        Public Event VoideVSLabelXMLCompleted As VoideVSLabelXMLCompletedEventHandler

        ''' <summary>
        ''' BuyPostageAsync results and errors arrive only here.
        ''' </summary>
        Public Event BuyPostageCompleted As BuyPostageCompletedEventHandler

        ''' <summary>
        ''' BuyPostageXMLAsync results and errors arrive only here.
        ''' </summary>
        Public Event BuyPostageXMLCompleted As BuyPostageXMLCompletedEventHandler

        ''' <summary>
        ''' Typed CalculateDdpRate completions.
        ''' </summary>
        Public Event CalculateDdpRateCompleted As CalculateDdpRateCompletedEventHandler

        ''' <summary>
        ''' String-form CalculateDdpRate completions.
        ''' </summary>
        Public Event CalculateDdpRateXMLCompleted As CalculateDdpRateXMLCompletedEventHandler

        ''' <summary>
        ''' Singular rate completions. CalculatePostageRatesCompleted is a separate event for the
        ''' plural operation.
        ''' </summary>
        Public Event CalculatePostageRateCompleted As CalculatePostageRateCompletedEventHandler

        ''' <summary>
        ''' String-form singular rate completions.
        ''' </summary>
        Public Event CalculatePostageRateXMLCompleted As CalculatePostageRateXMLCompletedEventHandler

        ''' <summary>
        ''' Extra service rate completions. The result read is of type GetExtraServiceRateResponse.
        ''' </summary>
        Public Event GetExtraServiceRatesCompleted As GetExtraServiceRatesCompletedEventHandler

        ''' <summary>
        ''' String-form extra service rate completions.
        ''' </summary>
        Public Event GetExtraServiceRatesXMLCompleted As GetExtraServiceRatesXMLCompletedEventHandler

        ''' <summary>
        ''' Typed GetPicNumber completions.
        ''' </summary>
        Public Event GetPicNumberCompleted As GetPicNumberCompletedEventHandler

        ''' <summary>
        ''' Cased "Xml", matching GetPicNumberXmlAsync. A handler must be attached under this exact
        ''' name.
        ''' </summary>
        Public Event GetPicNumberXmlCompleted As GetPicNumberXmlCompletedEventHandler

        ''' <summary>
        ''' Typed opt-in completions.
        ''' </summary>
        Public Event SetAccountFeatureOptInCompleted As SetAccountFeatureOptInCompletedEventHandler

        ''' <summary>
        ''' String-form opt-in completions.
        ''' </summary>
        Public Event SetAccountFeatureOptInXMLCompleted As SetAccountFeatureOptInXMLCompletedEventHandler

        ''' <summary>
        ''' Payment update completions from UpdatePaymentInformationAsync.
        ''' </summary>
        Public Event UpdatePaymentInformationCompleted As UpdatePaymentInformationCompletedEventHandler

        ''' <summary>
        ''' Payment update completions from UpdatePaymentInformationXMLAsync.
        ''' </summary>
        Public Event UpdatePaymentInformationXMLCompleted As UpdatePaymentInformationXMLCompletedEventHandler

        ''' <summary>
        ''' Typed pass phrase change completions.
        ''' </summary>
        Public Event ChangePassPhraseCompleted As ChangePassPhraseCompletedEventHandler

        ''' <summary>
        ''' String-form pass phrase change completions.
        ''' </summary>
        Public Event ChangePassPhraseXMLCompleted As ChangePassPhraseXMLCompletedEventHandler

        ''' <summary>
        ''' Plural rate completions.
        ''' </summary>
        Public Event CalculatePostageRatesCompleted As CalculatePostageRatesCompletedEventHandler

        ''' <summary>
        ''' String-form plural rate completions.
        ''' </summary>
        Public Event CalculatePostageRatesXMLCompleted As CalculatePostageRatesXMLCompletedEventHandler

        ''' <summary>
        ''' Typed CloseAccount completions.
        ''' </summary>
        Public Event CloseAccountCompleted As CloseAccountCompletedEventHandler

        ''' <summary>
        ''' String-form CloseAccount completions.
        ''' </summary>
        Public Event CloseAccountXMLCompleted As CloseAccountXMLCompletedEventHandler

        ''' <summary>
        ''' Typed CreateDhlgmManifest completions.
        ''' </summary>
        Public Event CreateDhlgmManifestCompleted As CreateDhlgmManifestCompletedEventHandler

        ''' <summary>
        ''' String-form CreateDhlgmManifest completions.
        ''' </summary>
        Public Event CreateDhlgmManifestXMLCompleted As CreateDhlgmManifestXMLCompletedEventHandler

        ''' <summary>
        ''' Typed HandleDHLeCManifest completions.
        ''' </summary>
        Public Event HandleDHLeCManifestCompleted As HandleDHLeCManifestCompletedEventHandler

        ''' <summary>
        ''' String-form HandleDHLeCManifest completions.
        ''' </summary>
        Public Event HandleDHLeCManifestXMLCompleted As HandleDHLeCManifestXMLCompletedEventHandler

        ''' <summary>
        ''' Typed StatusRequest completions.
        ''' </summary>
        Public Event StatusRequestCompleted As StatusRequestCompletedEventHandler

        ''' <summary>
        ''' String-form StatusRequest completions.
        ''' </summary>
        Public Event StatusRequestXMLCompleted As StatusRequestXMLCompletedEventHandler

        ''' <summary>
        ''' Typed GetRetailAccounts completions.
        ''' </summary>
        Public Event GetRetailAccountsCompleted As GetRetailAccountsCompletedEventHandler

        ''' <summary>
        ''' String-form GetRetailAccounts completions.
        ''' </summary>
        Public Event GetRetailAccountsXMLCompleted As GetRetailAccountsXMLCompletedEventHandler

        ''' <summary>
        ''' Typed GetUserSignUp completions.
        ''' </summary>
        Public Event GetUserSignUpCompleted As GetUserSignUpCompletedEventHandler

        ''' <summary>
        ''' String-form GetUserSignUp completions.
        ''' </summary>
        Public Event GetUserSignUpXMLCompleted As GetUserSignUpXMLCompletedEventHandler

        ''' <summary>
        ''' Typed GetTransactionsListing completions.
        ''' </summary>
        Public Event GetTransactionsListingCompleted As GetTransactionsListingCompletedEventHandler

        ''' <summary>
        ''' String-form GetTransactionsListing completions.
        ''' </summary>
        Public Event GetTransactionsListingXMLCompleted As GetTransactionsListingXMLCompletedEventHandler

        ''' <summary>
        ''' Pickup change completions. Each of the four pickup operations has its own event pair.
        ''' </summary>
        Public Event GetPackagePickupChangeCompleted As GetPackagePickupChangeCompletedEventHandler

        ''' <summary>
        ''' String-form pickup change completions.
        ''' </summary>
        Public Event GetPackagePickupChangeXMLCompleted As GetPackagePickupChangeXMLCompletedEventHandler

        ''' <summary>
        ''' Typed pickup availability completions.
        ''' </summary>
        Public Event GetPackagePickupAvailabilityCompleted As GetPackagePickupAvailabilityCompletedEventHandler

        ''' <summary>
        ''' String-form pickup availability completions.
        ''' </summary>
        Public Event GetPackagePickupAvailabilityXMLCompleted As GetPackagePickupAvailabilityXMLCompletedEventHandler

        ''' <summary>
        ''' Typed plain pickup completions.
        ''' </summary>
        Public Event GetPackagePickupCompleted As GetPackagePickupCompletedEventHandler

        ''' <summary>
        ''' String-form plain pickup completions.
        ''' </summary>
        Public Event GetPackagePickupXMLCompleted As GetPackagePickupXMLCompletedEventHandler

        ''' <summary>
        ''' Typed pickup cancel completions.
        ''' </summary>
        Public Event GetPackagePickupCancelCompleted As GetPackagePickupCancelCompletedEventHandler

        ''' <summary>
        ''' String-form pickup cancel completions.
        ''' </summary>
        Public Event GetPackagePickupCancelXMLCompleted As GetPackagePickupCancelXMLCompletedEventHandler

        ''' <summary>
        ''' Rate table completions. They stay apart from CalculatePostageRateCompleted even though
        ''' both operations send the same request element.
        ''' </summary>
        Public Event GetPostageRateTableCompleted As GetPostageRateTableCompletedEventHandler

        ''' <summary>
        ''' String-form rate table completions.
        ''' </summary>
        Public Event GetPostageRateTableXMLCompleted As GetPostageRateTableXMLCompletedEventHandler

        ''' <summary>
        ''' Typed GetSCAN completions.
        ''' </summary>
        Public Event GetSCANCompleted As GetSCANCompletedEventHandler

        ''' <summary>
        ''' String-form GetSCAN completions.
        ''' </summary>
        Public Event GetSCANXMLCompleted As GetSCANXMLCompletedEventHandler

        ''' <summary>
        ''' Typed GetRefund completions.
        ''' </summary>
        Public Event GetRefundCompleted As GetRefundCompletedEventHandler

        ''' <summary>
        ''' String-form GetRefund completions, the last event the class declares.
        ''' </summary>
        Public Event GetRefundXMLCompleted As GetRefundXMLCompletedEventHandler

        ''' <summary>
        ''' Document/literal, wrapped. The request body is a ResetSuspendedAccount element holding a
        ''' ResetSuspendedAccountRequest element. The XmlElement names on the parameter and on the
        ''' return type set the wire element names, so they must match the service schema rather
        ''' than the Visual Basic names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/ResetSuspendedAccount", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetSuspendedAccount(<System.Xml.Serialization.XmlElementAttribute("ResetSuspendedAccountRequest")> ByVal ResetSuspendedAccountRequest As ResetSuspendedAccountRequest) As <System.Xml.Serialization.XmlElementAttribute("ResetSuspendedAccountRequestResponse")> ResetSuspendedAccountRequestResponse
            ' Invoke finds this method by the name string through reflection and reads its
            ' SoapDocumentMethod attribute. The string must therefore equal the method name
            ' exactly, and the array must list the arguments in signature order. A SOAP fault is
            ' thrown as SoapException and a transport failure as WebException, both straight to
            ' the caller.
            Dim results() As Object = Me.Invoke("ResetSuspendedAccount", New Object() {ResetSuspendedAccountRequest})
            ' A wrapped response carries a single return value, which sits at index 0.
            Return CType(results(0),ResetSuspendedAccountRequestResponse)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState. The call then has no token of its own for CancelAsync or
        ''' for telling concurrent calls apart in the handler.
        ''' </summary>
        Public Overloads Sub ResetSuspendedAccountAsync(ByVal ResetSuspendedAccountRequest As ResetSuspendedAccountRequest)
            ' A single-argument overload like this cannot be cancelled through CancelAsync,
            ' because it has no state object to pass.
            Me.ResetSuspendedAccountAsync(ResetSuspendedAccountRequest, Nothing)
        End Sub

        ''' <summary>
        ''' Returns at once. The outcome, including any error or cancellation, arrives only through
        ''' ResetSuspendedAccountCompleted.
        ''' </summary>
        Public Overloads Sub ResetSuspendedAccountAsync(ByVal ResetSuspendedAccountRequest As ResetSuspendedAccountRequest, ByVal userState As Object)
            ' The delegate is created on the first Async call for this operation and reused
            ' afterwards. Concurrent calls of the same operation share it and are told apart only
            ' by userState.
            If (Me.ResetSuspendedAccountOperationCompleted Is Nothing) Then
                ' AddressOf binds the instance method, so the callback always raises events on
                ' this same client.
                Me.ResetSuspendedAccountOperationCompleted = AddressOf Me.OnResetSuspendedAccountOperationCompleted
            End If
            ' The operation name here must match the method name for the same reason as in the
            ' blocking call.
            Me.InvokeAsync("ResetSuspendedAccount", New Object() {ResetSuspendedAccountRequest}, Me.ResetSuspendedAccountOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Receives the argument InvokeAsync hands to the callback. It does nothing but translate
        ''' that into the typed event.
        ''' </summary>
        Private Sub OnResetSuspendedAccountOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field that Visual Basic creates for the event. With no
            ' subscriber the completion is dropped, including any Error. An Async failure
            ' therefore goes unnoticed unless a handler is attached before the call completes.
            If (Not (Me.ResetSuspendedAccountCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that InvokeAsync passes to the callback. The
                ' error is handed on to the handler here, not thrown.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Runs on the synchronization context captured when the Async call started. For a
                ' call made on a Windows Forms UI thread, handlers run on that UI thread and may
                ' touch controls directly.
                RaiseEvent ResetSuspendedAccountCompleted(Me, New ResetSuspendedAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The request travels as a string. The serializer writes it as escaped text inside the
        ''' element rather than as child elements, and the service parses it. The response is still
        ''' read into the same typed object, under the same element name, as the typed form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/ResetSuspendedAccountXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetSuspendedAccountXML(ByVal ResetSuspendedAccountRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("ResetSuspendedAccountRequestResponse")> ResetSuspendedAccountRequestResponse
            ' With no XmlElement attribute on the parameter, the serializer names the wire element
            ' after the parameter itself, ResetSuspendedAccountRequestXML. Renaming the parameter
            ' changes the message.
            Dim results() As Object = Me.Invoke("ResetSuspendedAccountXML", New Object() {ResetSuspendedAccountRequestXML})
            ' The response shares ResetSuspendedAccountRequestResponse with the typed form, so
            ' callers of either form handle one result type.
            Return CType(results(0),ResetSuspendedAccountRequestResponse)
        End Function

        ''' <summary>
        ''' Convenience overload. The call cannot be singled out later because it carries no
        ''' userState.
        ''' </summary>
        Public Overloads Sub ResetSuspendedAccountXMLAsync(ByVal ResetSuspendedAccountRequestXML As String)
            ' Passes Nothing on, so only the two-argument overload below does any work.
            Me.ResetSuspendedAccountXMLAsync(ResetSuspendedAccountRequestXML, Nothing)
        End Sub

        ''' <summary>
        ''' Each Async twin has its own callback and event. Subscribing to
        ''' ResetSuspendedAccountCompleted does not report string-form calls.
        ''' </summary>
        Public Overloads Sub ResetSuspendedAccountXMLAsync(ByVal ResetSuspendedAccountRequestXML As String, ByVal userState As Object)
            ' Tested on every call. Only the first call pays for creating the delegate.
            If (Me.ResetSuspendedAccountXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML completion method. Pointing it at the typed method would raise
                ' the wrong event with mismatched arguments.
                Me.ResetSuspendedAccountXMLOperationCompleted = AddressOf Me.OnResetSuspendedAccountXMLOperationCompleted
            End If
            ' Same wrapped-call shape as the blocking twin. The string is one element of the
            ' argument array, not parsed on this side.
            Me.InvokeAsync("ResetSuspendedAccountXML", New Object() {ResetSuspendedAccountRequestXML}, Me.ResetSuspendedAccountXMLOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once per completed, failed or cancelled string-form call.
        ''' </summary>
        Private Sub OnResetSuspendedAccountXMLOperationCompleted(ByVal arg As Object)
            ' Same rule as the typed completion: without a subscriber at completion time, both
            ' result and error of the string form are lost.
            If (Not (Me.ResetSuspendedAccountXMLCompletedEvent) Is Nothing) Then
                ' The cast assumes the base hands an InvokeCompletedEventArgs. Any other type
                ' would throw InvalidCastException here, inside the completion.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with this client as sender, so one handler can serve several instances
                ' and tell them apart by sender.
                RaiseEvent ResetSuspendedAccountXMLCompleted(Me, New ResetSuspendedAccountXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Typed form. The ChallengeQuestionRequest element goes in and the
        ''' ChallengeQuestionResponse element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetChallengeQuestion", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetChallengeQuestion(<System.Xml.Serialization.XmlElementAttribute("ChallengeQuestionRequest")> ByVal ChallengeQuestionRequest As ChallengeQuestionRequest) As <System.Xml.Serialization.XmlElementAttribute("ChallengeQuestionResponse")> ChallengeQuestionResponse
            ' In wrapped style the outer request element takes the method name
            ' GetChallengeQuestion, so renaming the method changes the message sent.
            Dim results() As Object = Me.Invoke("GetChallengeQuestion", New Object() {ChallengeQuestionRequest})
            ' If results(0) is Nothing, CType passes it through as Nothing, so check the returned
            ' object before reading its members.
            Return CType(results(0),ChallengeQuestionResponse)
        End Function

        ''' <summary>
        ''' Shorthand for the two-argument form with no userState.
        ''' </summary>
        Public Overloads Sub GetChallengeQuestionAsync(ByVal ChallengeQuestionRequest As ChallengeQuestionRequest)
            ' Delegates to the overload below, which holds the only InvokeAsync call for this
            ' operation.
            Me.GetChallengeQuestionAsync(ChallengeQuestionRequest, Nothing)
        End Sub

        ''' <summary>
        ''' A non-Nothing userState should differ from every call still pending on this instance, so
        ''' that CancelAsync and handlers can single this call out.
        ''' </summary>
        Public Overloads Sub GetChallengeQuestionAsync(ByVal ChallengeQuestionRequest As ChallengeQuestionRequest, ByVal userState As Object)
            If (Me.GetChallengeQuestionOperationCompleted Is Nothing) Then
                ' Created once and then reused, so no delegate is allocated per call.
                Me.GetChallengeQuestionOperationCompleted = AddressOf Me.OnGetChallengeQuestionOperationCompleted
            End If
            ' Returns as soon as the request is queued. The reply comes back on the callback set
            ' above.
            Me.InvokeAsync("GetChallengeQuestion", New Object() {ChallengeQuestionRequest}, Me.GetChallengeQuestionOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Translates the base completion into the GetChallengeQuestionCompleted event.
        ''' </summary>
        Private Sub OnGetChallengeQuestionOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the result is dropped, errors included.
            If (Not (Me.GetChallengeQuestionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are passed in the order the event argument constructor expects:
                ' Results, Error, Cancelled, UserState.
                RaiseEvent GetChallengeQuestionCompleted(Me, New GetChallengeQuestionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetChallengeQuestion. It is read into the same ChallengeQuestionResponse
        ''' element and type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetChallengeQuestionXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetChallengeQuestionXML(ByVal ChallengeQuestionRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("ChallengeQuestionResponse")> ChallengeQuestionResponse
            ' The string travels inside an element named ChallengeQuestionRequestXML, taken from
            ' the parameter name.
            Dim results() As Object = Me.Invoke("GetChallengeQuestionXML", New Object() {ChallengeQuestionRequestXML})
            ' The same ChallengeQuestionResponse type as the typed form, so one result handler can
            ' serve both.
            Return CType(results(0),ChallengeQuestionResponse)
        End Function

        Public Overloads Sub GetChallengeQuestionXMLAsync(ByVal ChallengeQuestionRequestXML As String)
            ' Passes Nothing as userState, leaving the call without a cancel token.
            Me.GetChallengeQuestionXMLAsync(ChallengeQuestionRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetChallengeQuestionXMLAsync(ByVal ChallengeQuestionRequestXML As String, ByVal userState As Object)
            ' Lazy creation of the string-form delegate.
            If (Me.GetChallengeQuestionXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML completion, which raises GetChallengeQuestionXMLCompleted.
                Me.GetChallengeQuestionXMLOperationCompleted = AddressOf Me.OnGetChallengeQuestionXMLOperationCompleted
            End If
            ' The argument array holds one string, matching the single parameter of
            ' GetChallengeQuestionXML.
            Me.InvokeAsync("GetChallengeQuestionXML", New Object() {ChallengeQuestionRequestXML}, Me.GetChallengeQuestionXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetChallengeQuestionXMLOperationCompleted(ByVal arg As Object)
            ' A call that completes with no subscriber leaves no trace.
            If (Not (Me.GetChallengeQuestionXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the synchronization context the call started on.
                RaiseEvent GetChallengeQuestionXMLCompleted(Me, New GetChallengeQuestionXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The AccountStatusRequest element goes in and the AccountStatusResponse element comes
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetAccountStatus", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountStatus(<System.Xml.Serialization.XmlElementAttribute("AccountStatusRequest")> ByVal AccountStatusRequest As AccountStatusRequest) As <System.Xml.Serialization.XmlElementAttribute("AccountStatusResponse")> AccountStatusResponse
            ' Blocks the calling thread until the reply, a SOAP fault or the base Timeout.
            Dim results() As Object = Me.Invoke("GetAccountStatus", New Object() {AccountStatusRequest})
            ' The cast succeeds only if the deserializer produced an AccountStatusResponse, which
            ' the return attribute above asks for.
            Return CType(results(0),AccountStatusResponse)
        End Function

        Public Overloads Sub GetAccountStatusAsync(ByVal AccountStatusRequest As AccountStatusRequest)
            ' Forwards with userState Nothing.
            Me.GetAccountStatusAsync(AccountStatusRequest, Nothing)
        End Sub

        Public Overloads Sub GetAccountStatusAsync(ByVal AccountStatusRequest As AccountStatusRequest, ByVal userState As Object)
            ' Checks the delegate field before reuse.
            If (Me.GetAccountStatusOperationCompleted Is Nothing) Then
                ' Bound once per client instance.
                Me.GetAccountStatusOperationCompleted = AddressOf Me.OnGetAccountStatusOperationCompleted
            End If
            ' The action sent is the GetAccountStatus string from the attribute, found through the
            ' name passed here.
            Me.InvokeAsync("GetAccountStatus", New Object() {AccountStatusRequest}, Me.GetAccountStatusOperationCompleted, userState)
        End Sub

        Private Sub OnGetAccountStatusOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing until a handler is added.
            If (Not (Me.GetAccountStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The arguments wrap the raw Results array rather than a typed value.
                RaiseEvent GetAccountStatusCompleted(Me, New GetAccountStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetAccountStatus. It has its own SOAP action and event, and the same
        ''' response type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetAccountStatusXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountStatusXML(ByVal AccountStatusRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("AccountStatusResponse")> AccountStatusResponse
            ' Sends AccountStatusRequestXML as text. The service has to parse it, so a malformed
            ' string fails there, not here.
            Dim results() As Object = Me.Invoke("GetAccountStatusXML", New Object() {AccountStatusRequestXML})
            ' Read into the same AccountStatusResponse as the typed call.
            Return CType(results(0),AccountStatusResponse)
        End Function

        Public Overloads Sub GetAccountStatusXMLAsync(ByVal AccountStatusRequestXML As String)
            ' Forwards with no userState.
            Me.GetAccountStatusXMLAsync(AccountStatusRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetAccountStatusXMLAsync(ByVal AccountStatusRequestXML As String, ByVal userState As Object)
            If (Me.GetAccountStatusXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form completion method.
                Me.GetAccountStatusXMLOperationCompleted = AddressOf Me.OnGetAccountStatusXMLOperationCompleted
            End If
            ' The name "GetAccountStatusXML" must stay identical to the method name above for
            ' Invoke's lookup.
            Me.InvokeAsync("GetAccountStatusXML", New Object() {AccountStatusRequestXML}, Me.GetAccountStatusXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetAccountStatusXMLOperationCompleted(ByVal arg As Object)
            ' No handler, no notification.
            If (Not (Me.GetAccountStatusXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the string-form call surface here through invokeArgs.Error.
                RaiseEvent GetAccountStatusXMLCompleted(Me, New GetAccountStatusXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The LabelRequest element goes in and the LabelRequestResponse element comes back. Note
        ''' the "RequestResponse" element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPostageLabel", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPostageLabel(<System.Xml.Serialization.XmlElementAttribute("LabelRequest")> ByVal LabelRequest As LabelRequest) As <System.Xml.Serialization.XmlElementAttribute("LabelRequestResponse")> LabelRequestResponse
            ' Blocks until the service answers or the base Timeout elapses. Called on a UI thread,
            ' it freezes the form for that time; GetPostageLabelAsync avoids that.
            Dim results() As Object = Me.Invoke("GetPostageLabel", New Object() {LabelRequest})
            ' The cast expects LabelRequestResponse, the type named in the return attribute.
            Return CType(results(0),LabelRequestResponse)
        End Function

        ''' <summary>
        ''' Convenience overload with no userState.
        ''' </summary>
        Public Overloads Sub GetPostageLabelAsync(ByVal LabelRequest As LabelRequest)
            ' Forwards to the two-argument overload.
            Me.GetPostageLabelAsync(LabelRequest, Nothing)
        End Sub

        Public Overloads Sub GetPostageLabelAsync(ByVal LabelRequest As LabelRequest, ByVal userState As Object)
            ' First-use check for the label delegate.
            If (Me.GetPostageLabelOperationCompleted Is Nothing) Then
                ' The bound method raises GetPostageLabelCompleted.
                Me.GetPostageLabelOperationCompleted = AddressOf Me.OnGetPostageLabelOperationCompleted
            End If
            ' Non-blocking counterpart of GetPostageLabel, sending the same LabelRequest element.
            Me.InvokeAsync("GetPostageLabel", New Object() {LabelRequest}, Me.GetPostageLabelOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Entry point for every typed label completion, whether success, fault or cancel.
        ''' </summary>
        Private Sub OnGetPostageLabelOperationCompleted(ByVal arg As Object)
            ' Returns silently when nobody listens.
            If (Not (Me.GetPostageLabelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this client, and UserState is whatever the caller passed.
                RaiseEvent GetPostageLabelCompleted(Me, New GetPostageLabelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetPostageLabel. Same LabelRequestResponse element and type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPostageLabelXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPostageLabelXML(ByVal LabelRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("LabelRequestResponse")> LabelRequestResponse
            ' The element carrying the string is named LabelRequestXML, after the parameter.
            Dim results() As Object = Me.Invoke("GetPostageLabelXML", New Object() {LabelRequestXML})
            ' The same result type as GetPostageLabel.
            Return CType(results(0),LabelRequestResponse)
        End Function

        Public Overloads Sub GetPostageLabelXMLAsync(ByVal LabelRequestXML As String)
            ' Forwards with Nothing.
            Me.GetPostageLabelXMLAsync(LabelRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetPostageLabelXMLAsync(ByVal LabelRequestXML As String, ByVal userState As Object)
            ' Lazily creates the string-form label delegate.
            If (Me.GetPostageLabelXMLOperationCompleted Is Nothing) Then
                ' Points at OnGetPostageLabelXMLOperationCompleted, not the typed method.
                Me.GetPostageLabelXMLOperationCompleted = AddressOf Me.OnGetPostageLabelXMLOperationCompleted
            End If
            ' The single string is the only element of the argument array.
            Me.InvokeAsync("GetPostageLabelXML", New Object() {LabelRequestXML}, Me.GetPostageLabelXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetPostageLabelXMLOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.GetPostageLabelXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with the Results array, Error, Cancelled flag and UserState.
                RaiseEvent GetPostageLabelXMLCompleted(Me, New GetPostageLabelXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes no request. The body is an empty GetVersion element, and the reply is read as
        ''' GetVersionResults.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetVersion", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVersion() As <System.Xml.Serialization.XmlElementAttribute("GetVersionResults")> GetVersionResults
            ' New Object(-1) {} is an array of length zero: no arguments.
            Dim results() As Object = Me.Invoke("GetVersion", New Object(-1) {})
            ' A wrapped reply still carries one return value, so index 0 holds the
            ' GetVersionResults.
            Return CType(results(0),GetVersionResults)
        End Function

        ''' <summary>
        ''' Only userState varies between the two Async overloads here, because the operation has no
        ''' request.
        ''' </summary>
        Public Overloads Sub GetVersionAsync()
            ' Forwards Nothing as userState, as every single-argument Async overload does.
            Me.GetVersionAsync(Nothing)
        End Sub

        ''' <summary>
        ''' userState is the caller's only way to tag this argument-less call.
        ''' </summary>
        Public Overloads Sub GetVersionAsync(ByVal userState As Object)
            ' The delegate field for GetVersion is separate from the one for GetVersionXML, so the
            ' two report to different events.
            If (Me.GetVersionOperationCompleted Is Nothing) Then
                ' Bound on the first asynchronous version query.
                Me.GetVersionOperationCompleted = AddressOf Me.OnGetVersionOperationCompleted
            End If
            ' An empty argument array, matching GetVersion's empty parameter list.
            Me.InvokeAsync("GetVersion", New Object(-1) {}, Me.GetVersionOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion entry point for typed version queries.
        ''' </summary>
        Private Sub OnGetVersionOperationCompleted(ByVal arg As Object)
            ' Dropped when nobody subscribed.
            If (Not (Me.GetVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the version result through the arguments, not a return value.
                RaiseEvent GetVersionCompleted(Me, New GetVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' GetVersionXML also takes no argument. It differs from GetVersion only in SOAP action and
        ''' Completed event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetVersionXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVersionXML() As <System.Xml.Serialization.XmlElementAttribute("GetVersionResults")> GetVersionResults
            ' A zero-length argument array, because GetVersionXML has no parameters either.
            Dim results() As Object = Me.Invoke("GetVersionXML", New Object(-1) {})
            ' Cast to the same GetVersionResults type.
            Return CType(results(0),GetVersionResults)
        End Function

        Public Overloads Sub GetVersionXMLAsync()
            ' Passes Nothing as the only argument, which picks the userState overload.
            Me.GetVersionXMLAsync(Nothing)
        End Sub

        Public Overloads Sub GetVersionXMLAsync(ByVal userState As Object)
            ' Lazy creation of the string-form version delegate.
            If (Me.GetVersionXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML version completion.
                Me.GetVersionXMLOperationCompleted = AddressOf Me.OnGetVersionXMLOperationCompleted
            End If
            ' An empty argument array again. The two forms differ only in the name, and so the
            ' action.
            Me.InvokeAsync("GetVersionXML", New Object(-1) {}, Me.GetVersionXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetVersionXMLOperationCompleted(ByVal arg As Object)
            ' Needs a subscriber to have any effect.
            If (Not (Me.GetVersionXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetVersionXMLCompleted with this client as sender.
                RaiseEvent GetVersionXMLCompleted(Me, New GetVersionXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The operation name is spelled VoideVSLabel. The method name, the Invoke string, the SOAP
        ''' action and the event all use that spelling and must stay identical. The request element
        ''' is VoidLabelRequest and the response element is VoidLabelResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/VoideVSLabel", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VoideVSLabel(<System.Xml.Serialization.XmlElementAttribute("VoidLabelRequest")> ByVal VoidLabelRequest As VoidLabelRequest) As <System.Xml.Serialization.XmlElementAttribute("VoidLabelResponse")> VoidLabelResponse
            ' The request goes out as a VoidLabelRequest element inside a VoideVSLabel wrapper,
            ' the wrapper taking the method name.
            Dim results() As Object = Me.Invoke("VoideVSLabel", New Object() {VoidLabelRequest})
            ' Cast to VoidLabelResponse, matching the return attribute.
            Return CType(results(0),VoidLabelResponse)
        End Function

        Public Overloads Sub VoideVSLabelAsync(ByVal VoidLabelRequest As VoidLabelRequest)
            ' Forwards with no userState.
            Me.VoideVSLabelAsync(VoidLabelRequest, Nothing)
        End Sub

        Public Overloads Sub VoideVSLabelAsync(ByVal VoidLabelRequest As VoidLabelRequest, ByVal userState As Object)
            ' First-use check for the void delegate.
            If (Me.VoideVSLabelOperationCompleted Is Nothing) Then
                ' Bound to OnVoideVSLabelOperationCompleted.
                Me.VoideVSLabelOperationCompleted = AddressOf Me.OnVoideVSLabelOperationCompleted
            End If
            ' The request object is placed in a one-element array, matching the single parameter
            ' of VoideVSLabel.
            Me.InvokeAsync("VoideVSLabel", New Object() {VoidLabelRequest}, Me.VoideVSLabelOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Translates base completions of void calls.
        ''' </summary>
        Private Sub OnVoideVSLabelOperationCompleted(ByVal arg As Object)
            ' Silently skipped without a handler.
            If (Not (Me.VoideVSLabelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender lets one handler tell several clients apart.
                RaiseEvent VoideVSLabelCompleted(Me, New VoideVSLabelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of VoideVSLabel, with the same spelling rule.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/VoideVSLabelXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VoideVSLabelXML(ByVal VoidLabelRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("VoidLabelResponse")> VoidLabelResponse
            ' The string goes inside a VoidLabelRequestXML element.
            Dim results() As Object = Me.Invoke("VoideVSLabelXML", New Object() {VoidLabelRequestXML})
            ' Same VoidLabelResponse type as the typed void call.
            Return CType(results(0),VoidLabelResponse)
        End Function

        Public Overloads Sub VoideVSLabelXMLAsync(ByVal VoidLabelRequestXML As String)
            ' Forwards with no userState.
            Me.VoideVSLabelXMLAsync(VoidLabelRequestXML, Nothing)
        End Sub

        Public Overloads Sub VoideVSLabelXMLAsync(ByVal VoidLabelRequestXML As String, ByVal userState As Object)
            ' Lazy creation of the string-form void delegate.
            If (Me.VoideVSLabelXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form void completion.
                Me.VoideVSLabelXMLOperationCompleted = AddressOf Me.OnVoideVSLabelXMLOperationCompleted
            End If
            ' The operation name keeps the VoideVSLabel spelling with the XML suffix.
            Me.InvokeAsync("VoideVSLabelXML", New Object() {VoidLabelRequestXML}, Me.VoideVSLabelXMLOperationCompleted, userState)
        End Sub

        Private Sub OnVoideVSLabelXMLOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome is discarded.
            If (Not (Me.VoideVSLabelXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises VoideVSLabelXMLCompleted.
                RaiseEvent VoideVSLabelXMLCompleted(Me, New VoideVSLabelXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes a RecreditRequest, not a request type named after the method, and reads a
        ''' RecreditRequestResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/BuyPostage", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuyPostage(<System.Xml.Serialization.XmlElementAttribute("RecreditRequest")> ByVal RecreditRequest As RecreditRequest) As <System.Xml.Serialization.XmlElementAttribute("RecreditRequestResponse")> RecreditRequestResponse
            ' The request object is serialized as a RecreditRequest element.
            Dim results() As Object = Me.Invoke("BuyPostage", New Object() {RecreditRequest})
            ' Cast to RecreditRequestResponse. A reply of any other type would raise
            ' InvalidCastException here.
            Return CType(results(0),RecreditRequestResponse)
        End Function

        Public Overloads Sub BuyPostageAsync(ByVal RecreditRequest As RecreditRequest)
            ' Forwards with userState Nothing.
            Me.BuyPostageAsync(RecreditRequest, Nothing)
        End Sub

        Public Overloads Sub BuyPostageAsync(ByVal RecreditRequest As RecreditRequest, ByVal userState As Object)
            ' Reuses the delegate after the first call.
            If (Me.BuyPostageOperationCompleted Is Nothing) Then
                ' Bound to OnBuyPostageOperationCompleted.
                Me.BuyPostageOperationCompleted = AddressOf Me.OnBuyPostageOperationCompleted
            End If
            ' The outcome of this call reaches only BuyPostageCompleted. If that event has no
            ' subscriber, any error is discarded.
            Me.InvokeAsync("BuyPostage", New Object() {RecreditRequest}, Me.BuyPostageOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Handles completion of every BuyPostageAsync call.
        ''' </summary>
        Private Sub OnBuyPostageOperationCompleted(ByVal arg As Object)
            ' Nothing is raised if no handler is attached.
            If (Not (Me.BuyPostageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler must check Error before trusting Results.
                RaiseEvent BuyPostageCompleted(Me, New BuyPostageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of BuyPostage. The request string goes in the RecreditRequestXML element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/BuyPostageXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuyPostageXML(ByVal RecreditRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("RecreditRequestResponse")> RecreditRequestResponse
            ' The string is sent as text inside a RecreditRequestXML element.
            Dim results() As Object = Me.Invoke("BuyPostageXML", New Object() {RecreditRequestXML})
            ' Same response type as the typed BuyPostage call.
            Return CType(results(0),RecreditRequestResponse)
        End Function

        Public Overloads Sub BuyPostageXMLAsync(ByVal RecreditRequestXML As String)
            ' Shorthand with no userState.
            Me.BuyPostageXMLAsync(RecreditRequestXML, Nothing)
        End Sub

        Public Overloads Sub BuyPostageXMLAsync(ByVal RecreditRequestXML As String, ByVal userState As Object)
            ' First-use check for the string-form delegate.
            If (Me.BuyPostageXMLOperationCompleted Is Nothing) Then
                ' Bound to OnBuyPostageXMLOperationCompleted.
                Me.BuyPostageXMLOperationCompleted = AddressOf Me.OnBuyPostageXMLOperationCompleted
            End If
            ' Queues the call and returns straight away.
            Me.InvokeAsync("BuyPostageXML", New Object() {RecreditRequestXML}, Me.BuyPostageXMLOperationCompleted, userState)
        End Sub

        Private Sub OnBuyPostageXMLOperationCompleted(ByVal arg As Object)
            ' Drops the completion when there are no handlers.
            If (Not (Me.BuyPostageXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises BuyPostageXMLCompleted with the captured outcome.
                RaiseEvent BuyPostageXMLCompleted(Me, New BuyPostageXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The DdpRateRequest element goes in and the DdpRateResponse element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculateDdpRate", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculateDdpRate(<System.Xml.Serialization.XmlElementAttribute("DdpRateRequest")> ByVal DdpRateRequest As DdpRateRequest) As <System.Xml.Serialization.XmlElementAttribute("DdpRateResponse")> DdpRateResponse
            ' Sends a DdpRateRequest element inside a CalculateDdpRate wrapper.
            Dim results() As Object = Me.Invoke("CalculateDdpRate", New Object() {DdpRateRequest})
            ' Cast to DdpRateResponse.
            Return CType(results(0),DdpRateResponse)
        End Function

        Public Overloads Sub CalculateDdpRateAsync(ByVal DdpRateRequest As DdpRateRequest)
            ' Forwards with no userState.
            Me.CalculateDdpRateAsync(DdpRateRequest, Nothing)
        End Sub

        Public Overloads Sub CalculateDdpRateAsync(ByVal DdpRateRequest As DdpRateRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.CalculateDdpRateOperationCompleted Is Nothing) Then
                ' Bound to the typed DDP completion method.
                Me.CalculateDdpRateOperationCompleted = AddressOf Me.OnCalculateDdpRateOperationCompleted
            End If
            ' Non-blocking form of CalculateDdpRate.
            Me.InvokeAsync("CalculateDdpRate", New Object() {DdpRateRequest}, Me.CalculateDdpRateOperationCompleted, userState)
        End Sub

        Private Sub OnCalculateDdpRateOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the result is lost.
            If (Not (Me.CalculateDdpRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CalculateDdpRateCompleted.
                RaiseEvent CalculateDdpRateCompleted(Me, New CalculateDdpRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of CalculateDdpRate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculateDdpRateXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculateDdpRateXML(ByVal DdpRateRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("DdpRateResponse")> DdpRateResponse
            ' The request string travels in a DdpRateRequestXML element.
            Dim results() As Object = Me.Invoke("CalculateDdpRateXML", New Object() {DdpRateRequestXML})
            ' Same DdpRateResponse type as the typed form.
            Return CType(results(0),DdpRateResponse)
        End Function

        Public Overloads Sub CalculateDdpRateXMLAsync(ByVal DdpRateRequestXML As String)
            ' Forwards with Nothing.
            Me.CalculateDdpRateXMLAsync(DdpRateRequestXML, Nothing)
        End Sub

        Public Overloads Sub CalculateDdpRateXMLAsync(ByVal DdpRateRequestXML As String, ByVal userState As Object)
            ' Lazy delegate check for the string form.
            If (Me.CalculateDdpRateXMLOperationCompleted Is Nothing) Then
                ' Bound to OnCalculateDdpRateXMLOperationCompleted.
                Me.CalculateDdpRateXMLOperationCompleted = AddressOf Me.OnCalculateDdpRateXMLOperationCompleted
            End If
            ' Name, array and delegate all belong to the XML twin.
            Me.InvokeAsync("CalculateDdpRateXML", New Object() {DdpRateRequestXML}, Me.CalculateDdpRateXMLOperationCompleted, userState)
        End Sub

        Private Sub OnCalculateDdpRateXMLOperationCompleted(ByVal arg As Object)
            ' No handlers means no event.
            If (Not (Me.CalculateDdpRateXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CalculateDdpRateXMLCompleted.
                RaiseEvent CalculateDdpRateXMLCompleted(Me, New CalculateDdpRateXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The PostageRateRequest and PostageRateResponse element names are shared with
        ''' GetPostageRateTable. The two operations are told apart only by SOAP action, and the
        ''' response types differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculatePostageRate", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculatePostageRate(<System.Xml.Serialization.XmlElementAttribute("PostageRateRequest")> ByVal PostageRateRequest As PostageRateRequest) As <System.Xml.Serialization.XmlElementAttribute("PostageRateResponse")> PostageRateResponse
            ' Sent under the CalculatePostageRate action, which is what separates it on the wire
            ' from GetPostageRateTable's identical request element.
            Dim results() As Object = Me.Invoke("CalculatePostageRate", New Object() {PostageRateRequest})
            ' The cast expects PostageRateResponse. The rate table operation reads an element of
            ' the same name into PostageRateTableResponse, so the two cannot be swapped.
            Return CType(results(0),PostageRateResponse)
        End Function

        ''' <summary>
        ''' No-userState shorthand.
        ''' </summary>
        Public Overloads Sub CalculatePostageRateAsync(ByVal PostageRateRequest As PostageRateRequest)
            ' Forwards to the overload that does the work.
            Me.CalculatePostageRateAsync(PostageRateRequest, Nothing)
        End Sub

        Public Overloads Sub CalculatePostageRateAsync(ByVal PostageRateRequest As PostageRateRequest, ByVal userState As Object)
            ' First-use check.
            If (Me.CalculatePostageRateOperationCompleted Is Nothing) Then
                ' Bound to the singular rate completion.
                Me.CalculatePostageRateOperationCompleted = AddressOf Me.OnCalculatePostageRateOperationCompleted
            End If
            ' Uses the CalculatePostageRate name, not the rate table one, even though the argument
            ' type is the same.
            Me.InvokeAsync("CalculatePostageRate", New Object() {PostageRateRequest}, Me.CalculatePostageRateOperationCompleted, userState)
        End Sub

        Private Sub OnCalculatePostageRateOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.CalculatePostageRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CalculatePostageRateCompleted.
                RaiseEvent CalculatePostageRateCompleted(Me, New CalculatePostageRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of CalculatePostageRate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculatePostageRateXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculatePostageRateXML(ByVal PostageRateRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PostageRateResponse")> PostageRateResponse
            ' The string goes in a PostageRateRequestXML element.
            Dim results() As Object = Me.Invoke("CalculatePostageRateXML", New Object() {PostageRateRequestXML})
            ' Read as PostageRateResponse, like the typed singular call.
            Return CType(results(0),PostageRateResponse)
        End Function

        Public Overloads Sub CalculatePostageRateXMLAsync(ByVal PostageRateRequestXML As String)
            ' Forwards with Nothing.
            Me.CalculatePostageRateXMLAsync(PostageRateRequestXML, Nothing)
        End Sub

        Public Overloads Sub CalculatePostageRateXMLAsync(ByVal PostageRateRequestXML As String, ByVal userState As Object)
            ' Lazy delegate creation.
            If (Me.CalculatePostageRateXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form singular rate completion.
                Me.CalculatePostageRateXMLOperationCompleted = AddressOf Me.OnCalculatePostageRateXMLOperationCompleted
            End If
            ' Queues CalculatePostageRateXML.
            Me.InvokeAsync("CalculatePostageRateXML", New Object() {PostageRateRequestXML}, Me.CalculatePostageRateXMLOperationCompleted, userState)
        End Sub

        Private Sub OnCalculatePostageRateXMLOperationCompleted(ByVal arg As Object)
            ' Dropped when unobserved.
            If (Not (Me.CalculatePostageRateXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CalculatePostageRateXMLCompleted.
                RaiseEvent CalculatePostageRateXMLCompleted(Me, New CalculatePostageRateXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The response element is plural, GetExtraServiceRatesResponse, but the type is the
        ''' singular GetExtraServiceRateResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetExtraServiceRates", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExtraServiceRates(<System.Xml.Serialization.XmlElementAttribute("GetExtraServiceRatesRequest")> ByVal GetExtraServiceRatesRequest As GetExtraServiceRatesRequest) As <System.Xml.Serialization.XmlElementAttribute("GetExtraServiceRatesResponse")> GetExtraServiceRateResponse
            ' Sends a GetExtraServiceRatesRequest element.
            Dim results() As Object = Me.Invoke("GetExtraServiceRates", New Object() {GetExtraServiceRatesRequest})
            ' The cast target is the singular GetExtraServiceRateResponse type.
            Return CType(results(0),GetExtraServiceRateResponse)
        End Function

        Public Overloads Sub GetExtraServiceRatesAsync(ByVal GetExtraServiceRatesRequest As GetExtraServiceRatesRequest)
            ' Forwards with no userState.
            Me.GetExtraServiceRatesAsync(GetExtraServiceRatesRequest, Nothing)
        End Sub

        Public Overloads Sub GetExtraServiceRatesAsync(ByVal GetExtraServiceRatesRequest As GetExtraServiceRatesRequest, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.GetExtraServiceRatesOperationCompleted Is Nothing) Then
                ' Bound to OnGetExtraServiceRatesOperationCompleted.
                Me.GetExtraServiceRatesOperationCompleted = AddressOf Me.OnGetExtraServiceRatesOperationCompleted
            End If
            ' Non-blocking form of GetExtraServiceRates.
            Me.InvokeAsync("GetExtraServiceRates", New Object() {GetExtraServiceRatesRequest}, Me.GetExtraServiceRatesOperationCompleted, userState)
        End Sub

        Private Sub OnGetExtraServiceRatesOperationCompleted(ByVal arg As Object)
            ' Needs a subscriber.
            If (Not (Me.GetExtraServiceRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetExtraServiceRatesCompleted.
                RaiseEvent GetExtraServiceRatesCompleted(Me, New GetExtraServiceRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetExtraServiceRates, with the same plural-element, singular-type
        ''' pairing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetExtraServiceRatesXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExtraServiceRatesXML(ByVal GetExtraServiceRatesRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("GetExtraServiceRatesResponse")> GetExtraServiceRateResponse
            ' The string goes in a GetExtraServiceRatesRequestXML element.
            Dim results() As Object = Me.Invoke("GetExtraServiceRatesXML", New Object() {GetExtraServiceRatesRequestXML})
            ' Same singular result type as the typed call.
            Return CType(results(0),GetExtraServiceRateResponse)
        End Function

        Public Overloads Sub GetExtraServiceRatesXMLAsync(ByVal GetExtraServiceRatesRequestXML As String)
            ' Forwards with Nothing.
            Me.GetExtraServiceRatesXMLAsync(GetExtraServiceRatesRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetExtraServiceRatesXMLAsync(ByVal GetExtraServiceRatesRequestXML As String, ByVal userState As Object)
            ' Lazy string-form delegate.
            If (Me.GetExtraServiceRatesXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML completion method.
                Me.GetExtraServiceRatesXMLOperationCompleted = AddressOf Me.OnGetExtraServiceRatesXMLOperationCompleted
            End If
            ' Queues GetExtraServiceRatesXML.
            Me.InvokeAsync("GetExtraServiceRatesXML", New Object() {GetExtraServiceRatesRequestXML}, Me.GetExtraServiceRatesXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetExtraServiceRatesXMLOperationCompleted(ByVal arg As Object)
            ' Skipped if no one listens.
            If (Not (Me.GetExtraServiceRatesXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetExtraServiceRatesXMLCompleted.
                RaiseEvent GetExtraServiceRatesXMLCompleted(Me, New GetExtraServiceRatesXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The PicNumberRequest element goes in and the reply is read as LabelNumberResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPicNumber", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPicNumber(<System.Xml.Serialization.XmlElementAttribute("PicNumberRequest")> ByVal PicNumberRequest As PicNumberRequest) As <System.Xml.Serialization.XmlElementAttribute("LabelNumberResponse")> LabelNumberResponse
            ' Sends a PicNumberRequest element inside a GetPicNumber wrapper.
            Dim results() As Object = Me.Invoke("GetPicNumber", New Object() {PicNumberRequest})
            ' Cast to LabelNumberResponse, not a type named after the operation.
            Return CType(results(0),LabelNumberResponse)
        End Function

        Public Overloads Sub GetPicNumberAsync(ByVal PicNumberRequest As PicNumberRequest)
            ' Forwards with no userState.
            Me.GetPicNumberAsync(PicNumberRequest, Nothing)
        End Sub

        Public Overloads Sub GetPicNumberAsync(ByVal PicNumberRequest As PicNumberRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetPicNumberOperationCompleted Is Nothing) Then
                ' Bound to OnGetPicNumberOperationCompleted.
                Me.GetPicNumberOperationCompleted = AddressOf Me.OnGetPicNumberOperationCompleted
            End If
            ' Non-blocking GetPicNumber.
            Me.InvokeAsync("GetPicNumber", New Object() {PicNumberRequest}, Me.GetPicNumberOperationCompleted, userState)
        End Sub

        Private Sub OnGetPicNumberOperationCompleted(ByVal arg As Object)
            ' No handlers, no event.
            If (Not (Me.GetPicNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPicNumberCompleted.
                RaiseEvent GetPicNumberCompleted(Me, New GetPicNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This twin is cased "Xml", not "XML". The method name, the Invoke string, the SOAP
        ''' action, the callback field and the event all carry that casing, and Invoke finds the
        ''' method by that exact name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPicNumberXml", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPicNumberXml(ByVal PicNumberRequestXml As String) As <System.Xml.Serialization.XmlElementAttribute("LabelNumberResponse")> LabelNumberResponse
            ' "GetPicNumberXml" must match the method's "Xml" casing exactly, or Invoke will not
            ' find the method.
            Dim results() As Object = Me.Invoke("GetPicNumberXml", New Object() {PicNumberRequestXml})
            ' Same LabelNumberResponse type as the typed call.
            Return CType(results(0),LabelNumberResponse)
        End Function

        Public Overloads Sub GetPicNumberXmlAsync(ByVal PicNumberRequestXml As String)
            ' Forwards with Nothing.
            Me.GetPicNumberXmlAsync(PicNumberRequestXml, Nothing)
        End Sub

        Public Overloads Sub GetPicNumberXmlAsync(ByVal PicNumberRequestXml As String, ByVal userState As Object)
            ' First-use check on the Xml-cased field.
            If (Me.GetPicNumberXmlOperationCompleted Is Nothing) Then
                ' Bound to OnGetPicNumberXmlOperationCompleted, keeping the casing throughout.
                Me.GetPicNumberXmlOperationCompleted = AddressOf Me.OnGetPicNumberXmlOperationCompleted
            End If
            ' The string sits in a PicNumberRequestXml element, named from the parameter.
            Me.InvokeAsync("GetPicNumberXml", New Object() {PicNumberRequestXml}, Me.GetPicNumberXmlOperationCompleted, userState)
        End Sub

        Private Sub OnGetPicNumberXmlOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.GetPicNumberXmlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPicNumberXmlCompleted.
                RaiseEvent GetPicNumberXmlCompleted(Me, New GetPicNumberXmlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The reply element is SetAccountFeatureOptInResponse, but its type is
        ''' SetAccountFeatureOptInResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/SetAccountFeatureOptIn", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetAccountFeatureOptIn(<System.Xml.Serialization.XmlElementAttribute("SetAccountFeatureOptInRequest")> ByVal SetAccountFeatureOptInRequest As SetAccountFeatureOptInRequest) As <System.Xml.Serialization.XmlElementAttribute("SetAccountFeatureOptInResponse")> SetAccountFeatureOptInResult
            ' Sends a SetAccountFeatureOptInRequest element.
            Dim results() As Object = Me.Invoke("SetAccountFeatureOptIn", New Object() {SetAccountFeatureOptInRequest})
            ' Cast to SetAccountFeatureOptInResult, as the return attribute declares.
            Return CType(results(0),SetAccountFeatureOptInResult)
        End Function

        Public Overloads Sub SetAccountFeatureOptInAsync(ByVal SetAccountFeatureOptInRequest As SetAccountFeatureOptInRequest)
            ' Forwards with no userState.
            Me.SetAccountFeatureOptInAsync(SetAccountFeatureOptInRequest, Nothing)
        End Sub

        Public Overloads Sub SetAccountFeatureOptInAsync(ByVal SetAccountFeatureOptInRequest As SetAccountFeatureOptInRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.SetAccountFeatureOptInOperationCompleted Is Nothing) Then
                ' Bound to the typed opt-in completion.
                Me.SetAccountFeatureOptInOperationCompleted = AddressOf Me.OnSetAccountFeatureOptInOperationCompleted
            End If
            ' Non-blocking SetAccountFeatureOptIn.
            Me.InvokeAsync("SetAccountFeatureOptIn", New Object() {SetAccountFeatureOptInRequest}, Me.SetAccountFeatureOptInOperationCompleted, userState)
        End Sub

        Private Sub OnSetAccountFeatureOptInOperationCompleted(ByVal arg As Object)
            ' Dropped when unobserved.
            If (Not (Me.SetAccountFeatureOptInCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SetAccountFeatureOptInCompleted.
                RaiseEvent SetAccountFeatureOptInCompleted(Me, New SetAccountFeatureOptInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of SetAccountFeatureOptIn. It reads the same element into
        ''' SetAccountFeatureOptInResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/SetAccountFeatureOptInXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetAccountFeatureOptInXML(ByVal SetAccountFeatureOptInRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("SetAccountFeatureOptInResponse")> SetAccountFeatureOptInResult
            ' The string goes in a SetAccountFeatureOptInRequestXML element.
            Dim results() As Object = Me.Invoke("SetAccountFeatureOptInXML", New Object() {SetAccountFeatureOptInRequestXML})
            ' Same result type as the typed form.
            Return CType(results(0),SetAccountFeatureOptInResult)
        End Function

        Public Overloads Sub SetAccountFeatureOptInXMLAsync(ByVal SetAccountFeatureOptInRequestXML As String)
            ' Forwards with Nothing.
            Me.SetAccountFeatureOptInXMLAsync(SetAccountFeatureOptInRequestXML, Nothing)
        End Sub

        Public Overloads Sub SetAccountFeatureOptInXMLAsync(ByVal SetAccountFeatureOptInRequestXML As String, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.SetAccountFeatureOptInXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form opt-in completion.
                Me.SetAccountFeatureOptInXMLOperationCompleted = AddressOf Me.OnSetAccountFeatureOptInXMLOperationCompleted
            End If
            ' Queues SetAccountFeatureOptInXML.
            Me.InvokeAsync("SetAccountFeatureOptInXML", New Object() {SetAccountFeatureOptInRequestXML}, Me.SetAccountFeatureOptInXMLOperationCompleted, userState)
        End Sub

        Private Sub OnSetAccountFeatureOptInXMLOperationCompleted(ByVal arg As Object)
            ' Needs a handler to report anything.
            If (Not (Me.SetAccountFeatureOptInXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SetAccountFeatureOptInXMLCompleted.
                RaiseEvent SetAccountFeatureOptInXMLCompleted(Me, New SetAccountFeatureOptInXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The method name says "Information", but the request and response elements and types say
        ''' "Info": UpdatePaymentInfoRequest and UpdatePaymentInfoResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/UpdatePaymentInformation", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePaymentInformation(<System.Xml.Serialization.XmlElementAttribute("UpdatePaymentInfoRequest")> ByVal UpdatePaymentInfoRequest As UpdatePaymentInfoRequest) As <System.Xml.Serialization.XmlElementAttribute("UpdatePaymentInfoResponse")> UpdatePaymentInfoResponse
            ' The action and wrapper use "Information", while the inner element is
            ' UpdatePaymentInfoRequest.
            Dim results() As Object = Me.Invoke("UpdatePaymentInformation", New Object() {UpdatePaymentInfoRequest})
            ' Cast to UpdatePaymentInfoResponse.
            Return CType(results(0),UpdatePaymentInfoResponse)
        End Function

        Public Overloads Sub UpdatePaymentInformationAsync(ByVal UpdatePaymentInfoRequest As UpdatePaymentInfoRequest)
            ' Forwards with no userState.
            Me.UpdatePaymentInformationAsync(UpdatePaymentInfoRequest, Nothing)
        End Sub

        Public Overloads Sub UpdatePaymentInformationAsync(ByVal UpdatePaymentInfoRequest As UpdatePaymentInfoRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.UpdatePaymentInformationOperationCompleted Is Nothing) Then
                ' Bound to OnUpdatePaymentInformationOperationCompleted.
                Me.UpdatePaymentInformationOperationCompleted = AddressOf Me.OnUpdatePaymentInformationOperationCompleted
            End If
            ' Non-blocking payment update.
            Me.InvokeAsync("UpdatePaymentInformation", New Object() {UpdatePaymentInfoRequest}, Me.UpdatePaymentInformationOperationCompleted, userState)
        End Sub

        Private Sub OnUpdatePaymentInformationOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.UpdatePaymentInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdatePaymentInformationCompleted.
                RaiseEvent UpdatePaymentInformationCompleted(Me, New UpdatePaymentInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of UpdatePaymentInformation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/UpdatePaymentInformationXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePaymentInformationXML(ByVal UpdatePaymentInfoRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("UpdatePaymentInfoResponse")> UpdatePaymentInfoResponse
            ' The string travels in an UpdatePaymentInfoRequestXML element, taken from the
            ' parameter name.
            Dim results() As Object = Me.Invoke("UpdatePaymentInformationXML", New Object() {UpdatePaymentInfoRequestXML})
            ' Same UpdatePaymentInfoResponse type as the typed call.
            Return CType(results(0),UpdatePaymentInfoResponse)
        End Function

        Public Overloads Sub UpdatePaymentInformationXMLAsync(ByVal UpdatePaymentInfoRequestXML As String)
            ' Forwards with Nothing.
            Me.UpdatePaymentInformationXMLAsync(UpdatePaymentInfoRequestXML, Nothing)
        End Sub

        Public Overloads Sub UpdatePaymentInformationXMLAsync(ByVal UpdatePaymentInfoRequestXML As String, ByVal userState As Object)
            ' Lazy string-form delegate.
            If (Me.UpdatePaymentInformationXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML payment completion.
                Me.UpdatePaymentInformationXMLOperationCompleted = AddressOf Me.OnUpdatePaymentInformationXMLOperationCompleted
            End If
            ' Queues UpdatePaymentInformationXML.
            Me.InvokeAsync("UpdatePaymentInformationXML", New Object() {UpdatePaymentInfoRequestXML}, Me.UpdatePaymentInformationXMLOperationCompleted, userState)
        End Sub

        Private Sub OnUpdatePaymentInformationXMLOperationCompleted(ByVal arg As Object)
            ' Dropped when unobserved.
            If (Not (Me.UpdatePaymentInformationXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdatePaymentInformationXMLCompleted.
                RaiseEvent UpdatePaymentInformationXMLCompleted(Me, New UpdatePaymentInformationXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The ChangePassPhraseRequest element goes in and the ChangePassPhraseRequestResponse
        ''' element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/ChangePassPhrase", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangePassPhrase(<System.Xml.Serialization.XmlElementAttribute("ChangePassPhraseRequest")> ByVal ChangePassPhraseRequest As ChangePassPhraseRequest) As <System.Xml.Serialization.XmlElementAttribute("ChangePassPhraseRequestResponse")> ChangePassPhraseRequestResponse
            ' Sends a ChangePassPhraseRequest element.
            Dim results() As Object = Me.Invoke("ChangePassPhrase", New Object() {ChangePassPhraseRequest})
            ' Cast to ChangePassPhraseRequestResponse.
            Return CType(results(0),ChangePassPhraseRequestResponse)
        End Function

        Public Overloads Sub ChangePassPhraseAsync(ByVal ChangePassPhraseRequest As ChangePassPhraseRequest)
            ' Forwards with no userState.
            Me.ChangePassPhraseAsync(ChangePassPhraseRequest, Nothing)
        End Sub

        Public Overloads Sub ChangePassPhraseAsync(ByVal ChangePassPhraseRequest As ChangePassPhraseRequest, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.ChangePassPhraseOperationCompleted Is Nothing) Then
                ' Bound to the typed pass phrase completion.
                Me.ChangePassPhraseOperationCompleted = AddressOf Me.OnChangePassPhraseOperationCompleted
            End If
            ' Non-blocking ChangePassPhrase.
            Me.InvokeAsync("ChangePassPhrase", New Object() {ChangePassPhraseRequest}, Me.ChangePassPhraseOperationCompleted, userState)
        End Sub

        Private Sub OnChangePassPhraseOperationCompleted(ByVal arg As Object)
            ' Needs a subscriber.
            If (Not (Me.ChangePassPhraseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ChangePassPhraseCompleted.
                RaiseEvent ChangePassPhraseCompleted(Me, New ChangePassPhraseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of ChangePassPhrase. The request string goes in the
        ''' ChangePassPhraseRequestXML element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/ChangePassPhraseXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangePassPhraseXML(ByVal ChangePassPhraseRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("ChangePassPhraseRequestResponse")> ChangePassPhraseRequestResponse
            ' Sends the request string as escaped text.
            Dim results() As Object = Me.Invoke("ChangePassPhraseXML", New Object() {ChangePassPhraseRequestXML})
            ' Same response type as the typed form.
            Return CType(results(0),ChangePassPhraseRequestResponse)
        End Function

        Public Overloads Sub ChangePassPhraseXMLAsync(ByVal ChangePassPhraseRequestXML As String)
            ' Forwards with Nothing.
            Me.ChangePassPhraseXMLAsync(ChangePassPhraseRequestXML, Nothing)
        End Sub

        Public Overloads Sub ChangePassPhraseXMLAsync(ByVal ChangePassPhraseRequestXML As String, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.ChangePassPhraseXMLOperationCompleted Is Nothing) Then
                ' Bound to OnChangePassPhraseXMLOperationCompleted.
                Me.ChangePassPhraseXMLOperationCompleted = AddressOf Me.OnChangePassPhraseXMLOperationCompleted
            End If
            ' Queues ChangePassPhraseXML.
            Me.InvokeAsync("ChangePassPhraseXML", New Object() {ChangePassPhraseRequestXML}, Me.ChangePassPhraseXMLOperationCompleted, userState)
        End Sub

        Private Sub OnChangePassPhraseXMLOperationCompleted(ByVal arg As Object)
            ' Skipped without handlers.
            If (Not (Me.ChangePassPhraseXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ChangePassPhraseXMLCompleted.
                RaiseEvent ChangePassPhraseXMLCompleted(Me, New ChangePassPhraseXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Plural operation with its own PostageRatesRequest and PostageRatesResponse. Not
        ''' interchangeable with CalculatePostageRate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculatePostageRates", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculatePostageRates(<System.Xml.Serialization.XmlElementAttribute("PostageRatesRequest")> ByVal PostageRatesRequest As PostageRatesRequest) As <System.Xml.Serialization.XmlElementAttribute("PostageRatesResponse")> PostageRatesResponse
            ' Sends a PostageRatesRequest element inside a CalculatePostageRates wrapper.
            Dim results() As Object = Me.Invoke("CalculatePostageRates", New Object() {PostageRatesRequest})
            ' Cast to PostageRatesResponse.
            Return CType(results(0),PostageRatesResponse)
        End Function

        Public Overloads Sub CalculatePostageRatesAsync(ByVal PostageRatesRequest As PostageRatesRequest)
            ' Forwards with no userState.
            Me.CalculatePostageRatesAsync(PostageRatesRequest, Nothing)
        End Sub

        Public Overloads Sub CalculatePostageRatesAsync(ByVal PostageRatesRequest As PostageRatesRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.CalculatePostageRatesOperationCompleted Is Nothing) Then
                ' Bound to the plural rate completion.
                Me.CalculatePostageRatesOperationCompleted = AddressOf Me.OnCalculatePostageRatesOperationCompleted
            End If
            ' Non-blocking plural rate request.
            Me.InvokeAsync("CalculatePostageRates", New Object() {PostageRatesRequest}, Me.CalculatePostageRatesOperationCompleted, userState)
        End Sub

        Private Sub OnCalculatePostageRatesOperationCompleted(ByVal arg As Object)
            ' Dropped if unobserved.
            If (Not (Me.CalculatePostageRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CalculatePostageRatesCompleted.
                RaiseEvent CalculatePostageRatesCompleted(Me, New CalculatePostageRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of CalculatePostageRates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculatePostageRatesXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculatePostageRatesXML(ByVal PostageRatesRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PostageRatesResponse")> PostageRatesResponse
            ' The string goes in a PostageRatesRequestXML element.
            Dim results() As Object = Me.Invoke("CalculatePostageRatesXML", New Object() {PostageRatesRequestXML})
            ' Same plural response type as the typed call.
            Return CType(results(0),PostageRatesResponse)
        End Function

        Public Overloads Sub CalculatePostageRatesXMLAsync(ByVal PostageRatesRequestXML As String)
            ' Forwards with Nothing.
            Me.CalculatePostageRatesXMLAsync(PostageRatesRequestXML, Nothing)
        End Sub

        Public Overloads Sub CalculatePostageRatesXMLAsync(ByVal PostageRatesRequestXML As String, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.CalculatePostageRatesXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form plural completion.
                Me.CalculatePostageRatesXMLOperationCompleted = AddressOf Me.OnCalculatePostageRatesXMLOperationCompleted
            End If
            ' Queues CalculatePostageRatesXML.
            Me.InvokeAsync("CalculatePostageRatesXML", New Object() {PostageRatesRequestXML}, Me.CalculatePostageRatesXMLOperationCompleted, userState)
        End Sub

        Private Sub OnCalculatePostageRatesXMLOperationCompleted(ByVal arg As Object)
            ' No handlers, no event.
            If (Not (Me.CalculatePostageRatesXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CalculatePostageRatesXMLCompleted.
                RaiseEvent CalculatePostageRatesXMLCompleted(Me, New CalculatePostageRatesXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The reply element is CloseAccountResponse, but it is read into
        ''' SetPendingCloseAccountResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CloseAccount", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloseAccount(<System.Xml.Serialization.XmlElementAttribute("CloseAccountRequest")> ByVal CloseAccountRequest As CloseAccountRequest) As <System.Xml.Serialization.XmlElementAttribute("CloseAccountResponse")> SetPendingCloseAccountResponse
            ' Sends a CloseAccountRequest element.
            Dim results() As Object = Me.Invoke("CloseAccount", New Object() {CloseAccountRequest})
            ' Cast to SetPendingCloseAccountResponse, the type the CloseAccountResponse element is
            ' read into.
            Return CType(results(0),SetPendingCloseAccountResponse)
        End Function

        Public Overloads Sub CloseAccountAsync(ByVal CloseAccountRequest As CloseAccountRequest)
            ' Forwards with no userState.
            Me.CloseAccountAsync(CloseAccountRequest, Nothing)
        End Sub

        Public Overloads Sub CloseAccountAsync(ByVal CloseAccountRequest As CloseAccountRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.CloseAccountOperationCompleted Is Nothing) Then
                ' Bound to OnCloseAccountOperationCompleted.
                Me.CloseAccountOperationCompleted = AddressOf Me.OnCloseAccountOperationCompleted
            End If
            ' Non-blocking CloseAccount.
            Me.InvokeAsync("CloseAccount", New Object() {CloseAccountRequest}, Me.CloseAccountOperationCompleted, userState)
        End Sub

        Private Sub OnCloseAccountOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.CloseAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CloseAccountCompleted.
                RaiseEvent CloseAccountCompleted(Me, New CloseAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of CloseAccount, with the same element-to-type pairing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CloseAccountXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloseAccountXML(ByVal CloseAccountRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("CloseAccountResponse")> SetPendingCloseAccountResponse
            ' The string travels in a CloseAccountRequestXML element.
            Dim results() As Object = Me.Invoke("CloseAccountXML", New Object() {CloseAccountRequestXML})
            ' Same SetPendingCloseAccountResponse type as the typed form.
            Return CType(results(0),SetPendingCloseAccountResponse)
        End Function

        Public Overloads Sub CloseAccountXMLAsync(ByVal CloseAccountRequestXML As String)
            ' Forwards with Nothing.
            Me.CloseAccountXMLAsync(CloseAccountRequestXML, Nothing)
        End Sub

        Public Overloads Sub CloseAccountXMLAsync(ByVal CloseAccountRequestXML As String, ByVal userState As Object)
            ' Lazy string-form delegate.
            If (Me.CloseAccountXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML close completion.
                Me.CloseAccountXMLOperationCompleted = AddressOf Me.OnCloseAccountXMLOperationCompleted
            End If
            ' Queues CloseAccountXML.
            Me.InvokeAsync("CloseAccountXML", New Object() {CloseAccountRequestXML}, Me.CloseAccountXMLOperationCompleted, userState)
        End Sub

        Private Sub OnCloseAccountXMLOperationCompleted(ByVal arg As Object)
            ' Dropped if unobserved.
            If (Not (Me.CloseAccountXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CloseAccountXMLCompleted.
                RaiseEvent CloseAccountXMLCompleted(Me, New CloseAccountXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The CreateDhlgmManifestRequest element goes in, and the CreateDhlgmManifestResponse
        ''' element is read into DhlgmManifestResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CreateDhlgmManifest", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateDhlgmManifest(<System.Xml.Serialization.XmlElementAttribute("CreateDhlgmManifestRequest")> ByVal CreateDhlgmManifestRequest As CreateDhlgmManifestRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateDhlgmManifestResponse")> DhlgmManifestResponse
            ' Sends a CreateDhlgmManifestRequest element.
            Dim results() As Object = Me.Invoke("CreateDhlgmManifest", New Object() {CreateDhlgmManifestRequest})
            ' Cast to DhlgmManifestResponse, without the "Create" prefix the element carries.
            Return CType(results(0),DhlgmManifestResponse)
        End Function

        Public Overloads Sub CreateDhlgmManifestAsync(ByVal CreateDhlgmManifestRequest As CreateDhlgmManifestRequest)
            ' Forwards with no userState.
            Me.CreateDhlgmManifestAsync(CreateDhlgmManifestRequest, Nothing)
        End Sub

        Public Overloads Sub CreateDhlgmManifestAsync(ByVal CreateDhlgmManifestRequest As CreateDhlgmManifestRequest, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.CreateDhlgmManifestOperationCompleted Is Nothing) Then
                ' Bound to the typed manifest completion.
                Me.CreateDhlgmManifestOperationCompleted = AddressOf Me.OnCreateDhlgmManifestOperationCompleted
            End If
            ' Non-blocking CreateDhlgmManifest.
            Me.InvokeAsync("CreateDhlgmManifest", New Object() {CreateDhlgmManifestRequest}, Me.CreateDhlgmManifestOperationCompleted, userState)
        End Sub

        Private Sub OnCreateDhlgmManifestOperationCompleted(ByVal arg As Object)
            ' Needs a subscriber.
            If (Not (Me.CreateDhlgmManifestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CreateDhlgmManifestCompleted.
                RaiseEvent CreateDhlgmManifestCompleted(Me, New CreateDhlgmManifestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of CreateDhlgmManifest.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CreateDhlgmManifestXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateDhlgmManifestXML(ByVal CreateDhlgmManifestRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("CreateDhlgmManifestResponse")> DhlgmManifestResponse
            ' The string goes in a CreateDhlgmManifestRequestXML element.
            Dim results() As Object = Me.Invoke("CreateDhlgmManifestXML", New Object() {CreateDhlgmManifestRequestXML})
            ' Same DhlgmManifestResponse type.
            Return CType(results(0),DhlgmManifestResponse)
        End Function

        Public Overloads Sub CreateDhlgmManifestXMLAsync(ByVal CreateDhlgmManifestRequestXML As String)
            ' Forwards with Nothing.
            Me.CreateDhlgmManifestXMLAsync(CreateDhlgmManifestRequestXML, Nothing)
        End Sub

        Public Overloads Sub CreateDhlgmManifestXMLAsync(ByVal CreateDhlgmManifestRequestXML As String, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.CreateDhlgmManifestXMLOperationCompleted Is Nothing) Then
                ' Bound to OnCreateDhlgmManifestXMLOperationCompleted.
                Me.CreateDhlgmManifestXMLOperationCompleted = AddressOf Me.OnCreateDhlgmManifestXMLOperationCompleted
            End If
            ' Queues CreateDhlgmManifestXML.
            Me.InvokeAsync("CreateDhlgmManifestXML", New Object() {CreateDhlgmManifestRequestXML}, Me.CreateDhlgmManifestXMLOperationCompleted, userState)
        End Sub

        Private Sub OnCreateDhlgmManifestXMLOperationCompleted(ByVal arg As Object)
            ' Skipped without handlers.
            If (Not (Me.CreateDhlgmManifestXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CreateDhlgmManifestXMLCompleted.
                RaiseEvent CreateDhlgmManifestXMLCompleted(Me, New CreateDhlgmManifestXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The DHLeCManifestRequest element goes in and the DHLeCManifestResponse element comes
        ''' back. The mixed casing is part of the names on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/HandleDHLeCManifest", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandleDHLeCManifest(<System.Xml.Serialization.XmlElementAttribute("DHLeCManifestRequest")> ByVal DHLeCManifestRequest As DHLeCManifestRequest) As <System.Xml.Serialization.XmlElementAttribute("DHLeCManifestResponse")> DHLeCManifestResponse
            ' The wrapper takes the method name, so the outer element is HandleDHLeCManifest, with
            ' the mixed casing kept.
            Dim results() As Object = Me.Invoke("HandleDHLeCManifest", New Object() {DHLeCManifestRequest})
            ' Cast to DHLeCManifestResponse.
            Return CType(results(0),DHLeCManifestResponse)
        End Function

        Public Overloads Sub HandleDHLeCManifestAsync(ByVal DHLeCManifestRequest As DHLeCManifestRequest)
            ' Forwards with no userState.
            Me.HandleDHLeCManifestAsync(DHLeCManifestRequest, Nothing)
        End Sub

        Public Overloads Sub HandleDHLeCManifestAsync(ByVal DHLeCManifestRequest As DHLeCManifestRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.HandleDHLeCManifestOperationCompleted Is Nothing) Then
                ' Bound to the typed DHLeC completion.
                Me.HandleDHLeCManifestOperationCompleted = AddressOf Me.OnHandleDHLeCManifestOperationCompleted
            End If
            ' Non-blocking HandleDHLeCManifest.
            Me.InvokeAsync("HandleDHLeCManifest", New Object() {DHLeCManifestRequest}, Me.HandleDHLeCManifestOperationCompleted, userState)
        End Sub

        Private Sub OnHandleDHLeCManifestOperationCompleted(ByVal arg As Object)
            ' Dropped when unobserved.
            If (Not (Me.HandleDHLeCManifestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises HandleDHLeCManifestCompleted.
                RaiseEvent HandleDHLeCManifestCompleted(Me, New HandleDHLeCManifestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of HandleDHLeCManifest.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/HandleDHLeCManifestXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandleDHLeCManifestXML(ByVal DHLeCManifestRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("DHLeCManifestResponse")> DHLeCManifestResponse
            ' The string travels in a DHLeCManifestRequestXML element.
            Dim results() As Object = Me.Invoke("HandleDHLeCManifestXML", New Object() {DHLeCManifestRequestXML})
            ' Same response type as the typed call.
            Return CType(results(0),DHLeCManifestResponse)
        End Function

        Public Overloads Sub HandleDHLeCManifestXMLAsync(ByVal DHLeCManifestRequestXML As String)
            ' Forwards with Nothing.
            Me.HandleDHLeCManifestXMLAsync(DHLeCManifestRequestXML, Nothing)
        End Sub

        Public Overloads Sub HandleDHLeCManifestXMLAsync(ByVal DHLeCManifestRequestXML As String, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.HandleDHLeCManifestXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form DHLeC completion.
                Me.HandleDHLeCManifestXMLOperationCompleted = AddressOf Me.OnHandleDHLeCManifestXMLOperationCompleted
            End If
            ' Queues HandleDHLeCManifestXML.
            Me.InvokeAsync("HandleDHLeCManifestXML", New Object() {DHLeCManifestRequestXML}, Me.HandleDHLeCManifestXMLOperationCompleted, userState)
        End Sub

        Private Sub OnHandleDHLeCManifestXMLOperationCompleted(ByVal arg As Object)
            ' No handlers, no event.
            If (Not (Me.HandleDHLeCManifestXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises HandleDHLeCManifestXMLCompleted.
                RaiseEvent HandleDHLeCManifestXMLCompleted(Me, New HandleDHLeCManifestXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The method is named StatusRequest, but the elements are PackageStatusRequest and
        ''' PackageStatusResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/StatusRequest", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StatusRequest(<System.Xml.Serialization.XmlElementAttribute("PackageStatusRequest")> ByVal PackageStatusRequest As PackageStatusRequest) As <System.Xml.Serialization.XmlElementAttribute("PackageStatusResponse")> PackageStatusResponse
            ' The wrapper is StatusRequest and the inner element is PackageStatusRequest.
            Dim results() As Object = Me.Invoke("StatusRequest", New Object() {PackageStatusRequest})
            ' Cast to PackageStatusResponse.
            Return CType(results(0),PackageStatusResponse)
        End Function

        Public Overloads Sub StatusRequestAsync(ByVal PackageStatusRequest As PackageStatusRequest)
            ' Forwards with no userState.
            Me.StatusRequestAsync(PackageStatusRequest, Nothing)
        End Sub

        Public Overloads Sub StatusRequestAsync(ByVal PackageStatusRequest As PackageStatusRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.StatusRequestOperationCompleted Is Nothing) Then
                ' Bound to OnStatusRequestOperationCompleted.
                Me.StatusRequestOperationCompleted = AddressOf Me.OnStatusRequestOperationCompleted
            End If
            ' Non-blocking status query.
            Me.InvokeAsync("StatusRequest", New Object() {PackageStatusRequest}, Me.StatusRequestOperationCompleted, userState)
        End Sub

        Private Sub OnStatusRequestOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.StatusRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises StatusRequestCompleted.
                RaiseEvent StatusRequestCompleted(Me, New StatusRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of StatusRequest.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/StatusRequestXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StatusRequestXML(ByVal PackageStatusRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackageStatusResponse")> PackageStatusResponse
            ' The string goes in a PackageStatusRequestXML element.
            Dim results() As Object = Me.Invoke("StatusRequestXML", New Object() {PackageStatusRequestXML})
            ' Same PackageStatusResponse type.
            Return CType(results(0),PackageStatusResponse)
        End Function

        Public Overloads Sub StatusRequestXMLAsync(ByVal PackageStatusRequestXML As String)
            ' Forwards with Nothing.
            Me.StatusRequestXMLAsync(PackageStatusRequestXML, Nothing)
        End Sub

        Public Overloads Sub StatusRequestXMLAsync(ByVal PackageStatusRequestXML As String, ByVal userState As Object)
            ' Lazy string-form delegate.
            If (Me.StatusRequestXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML status completion.
                Me.StatusRequestXMLOperationCompleted = AddressOf Me.OnStatusRequestXMLOperationCompleted
            End If
            ' Queues StatusRequestXML.
            Me.InvokeAsync("StatusRequestXML", New Object() {PackageStatusRequestXML}, Me.StatusRequestXMLOperationCompleted, userState)
        End Sub

        Private Sub OnStatusRequestXMLOperationCompleted(ByVal arg As Object)
            ' Dropped if unobserved.
            If (Not (Me.StatusRequestXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises StatusRequestXMLCompleted.
                RaiseEvent StatusRequestXMLCompleted(Me, New StatusRequestXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The RetailAccountsRequest element goes in and the RetailAccountsResponse element comes
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetRetailAccounts", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRetailAccounts(<System.Xml.Serialization.XmlElementAttribute("RetailAccountsRequest")> ByVal RetailAccountsRequest As RetailAccountsRequest) As <System.Xml.Serialization.XmlElementAttribute("RetailAccountsResponse")> RetailAccountsResponse
            ' Sends a RetailAccountsRequest element.
            Dim results() As Object = Me.Invoke("GetRetailAccounts", New Object() {RetailAccountsRequest})
            ' Cast to RetailAccountsResponse.
            Return CType(results(0),RetailAccountsResponse)
        End Function

        Public Overloads Sub GetRetailAccountsAsync(ByVal RetailAccountsRequest As RetailAccountsRequest)
            ' Forwards with no userState.
            Me.GetRetailAccountsAsync(RetailAccountsRequest, Nothing)
        End Sub

        Public Overloads Sub GetRetailAccountsAsync(ByVal RetailAccountsRequest As RetailAccountsRequest, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.GetRetailAccountsOperationCompleted Is Nothing) Then
                ' Bound to the typed retail accounts completion.
                Me.GetRetailAccountsOperationCompleted = AddressOf Me.OnGetRetailAccountsOperationCompleted
            End If
            ' Non-blocking GetRetailAccounts.
            Me.InvokeAsync("GetRetailAccounts", New Object() {RetailAccountsRequest}, Me.GetRetailAccountsOperationCompleted, userState)
        End Sub

        Private Sub OnGetRetailAccountsOperationCompleted(ByVal arg As Object)
            ' Needs a subscriber.
            If (Not (Me.GetRetailAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetRetailAccountsCompleted.
                RaiseEvent GetRetailAccountsCompleted(Me, New GetRetailAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetRetailAccounts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetRetailAccountsXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRetailAccountsXML(ByVal RetailAccountsRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("RetailAccountsResponse")> RetailAccountsResponse
            ' The string travels in a RetailAccountsRequestXML element.
            Dim results() As Object = Me.Invoke("GetRetailAccountsXML", New Object() {RetailAccountsRequestXML})
            ' Same RetailAccountsResponse type.
            Return CType(results(0),RetailAccountsResponse)
        End Function

        Public Overloads Sub GetRetailAccountsXMLAsync(ByVal RetailAccountsRequestXML As String)
            ' Forwards with Nothing.
            Me.GetRetailAccountsXMLAsync(RetailAccountsRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetRetailAccountsXMLAsync(ByVal RetailAccountsRequestXML As String, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetRetailAccountsXMLOperationCompleted Is Nothing) Then
                ' Bound to OnGetRetailAccountsXMLOperationCompleted.
                Me.GetRetailAccountsXMLOperationCompleted = AddressOf Me.OnGetRetailAccountsXMLOperationCompleted
            End If
            ' Queues GetRetailAccountsXML.
            Me.InvokeAsync("GetRetailAccountsXML", New Object() {RetailAccountsRequestXML}, Me.GetRetailAccountsXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetRetailAccountsXMLOperationCompleted(ByVal arg As Object)
            ' Skipped without handlers.
            If (Not (Me.GetRetailAccountsXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetRetailAccountsXMLCompleted.
                RaiseEvent GetRetailAccountsXMLCompleted(Me, New GetRetailAccountsXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The UserSignUpRequest element goes in and the UserSignUpResponse element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetUserSignUp", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSignUp(<System.Xml.Serialization.XmlElementAttribute("UserSignUpRequest")> ByVal UserSignUpRequest As UserSignUpRequest) As <System.Xml.Serialization.XmlElementAttribute("UserSignUpResponse")> UserSignUpResponse
            ' Sends a UserSignUpRequest element.
            Dim results() As Object = Me.Invoke("GetUserSignUp", New Object() {UserSignUpRequest})
            ' Cast to UserSignUpResponse.
            Return CType(results(0),UserSignUpResponse)
        End Function

        Public Overloads Sub GetUserSignUpAsync(ByVal UserSignUpRequest As UserSignUpRequest)
            ' Forwards with no userState.
            Me.GetUserSignUpAsync(UserSignUpRequest, Nothing)
        End Sub

        Public Overloads Sub GetUserSignUpAsync(ByVal UserSignUpRequest As UserSignUpRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetUserSignUpOperationCompleted Is Nothing) Then
                ' Bound to the typed sign-up completion.
                Me.GetUserSignUpOperationCompleted = AddressOf Me.OnGetUserSignUpOperationCompleted
            End If
            ' Non-blocking GetUserSignUp.
            Me.InvokeAsync("GetUserSignUp", New Object() {UserSignUpRequest}, Me.GetUserSignUpOperationCompleted, userState)
        End Sub

        Private Sub OnGetUserSignUpOperationCompleted(ByVal arg As Object)
            ' Dropped when unobserved.
            If (Not (Me.GetUserSignUpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetUserSignUpCompleted.
                RaiseEvent GetUserSignUpCompleted(Me, New GetUserSignUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetUserSignUp.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetUserSignUpXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSignUpXML(ByVal UserSignUpRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("UserSignUpResponse")> UserSignUpResponse
            ' The string goes in a UserSignUpRequestXML element.
            Dim results() As Object = Me.Invoke("GetUserSignUpXML", New Object() {UserSignUpRequestXML})
            ' Same UserSignUpResponse type.
            Return CType(results(0),UserSignUpResponse)
        End Function

        Public Overloads Sub GetUserSignUpXMLAsync(ByVal UserSignUpRequestXML As String)
            ' Forwards with Nothing.
            Me.GetUserSignUpXMLAsync(UserSignUpRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetUserSignUpXMLAsync(ByVal UserSignUpRequestXML As String, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.GetUserSignUpXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form sign-up completion.
                Me.GetUserSignUpXMLOperationCompleted = AddressOf Me.OnGetUserSignUpXMLOperationCompleted
            End If
            ' Queues GetUserSignUpXML.
            Me.InvokeAsync("GetUserSignUpXML", New Object() {UserSignUpRequestXML}, Me.GetUserSignUpXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetUserSignUpXMLOperationCompleted(ByVal arg As Object)
            ' No handlers, no event.
            If (Not (Me.GetUserSignUpXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetUserSignUpXMLCompleted.
                RaiseEvent GetUserSignUpXMLCompleted(Me, New GetUserSignUpXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The request element keeps the "Get" prefix, GetTransactionsListingRequest, while the
        ''' response element drops it: TransactionsListingResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetTransactionsListing", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionsListing(<System.Xml.Serialization.XmlElementAttribute("GetTransactionsListingRequest")> ByVal GetTransactionsListingRequest As GetTransactionsListingRequest) As <System.Xml.Serialization.XmlElementAttribute("TransactionsListingResponse")> TransactionsListingResponse
            ' Sends a GetTransactionsListingRequest element, keeping the "Get" prefix.
            Dim results() As Object = Me.Invoke("GetTransactionsListing", New Object() {GetTransactionsListingRequest})
            ' Cast to TransactionsListingResponse, which has no "Get" prefix.
            Return CType(results(0),TransactionsListingResponse)
        End Function

        Public Overloads Sub GetTransactionsListingAsync(ByVal GetTransactionsListingRequest As GetTransactionsListingRequest)
            ' Forwards with no userState.
            Me.GetTransactionsListingAsync(GetTransactionsListingRequest, Nothing)
        End Sub

        Public Overloads Sub GetTransactionsListingAsync(ByVal GetTransactionsListingRequest As GetTransactionsListingRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetTransactionsListingOperationCompleted Is Nothing) Then
                ' Bound to OnGetTransactionsListingOperationCompleted.
                Me.GetTransactionsListingOperationCompleted = AddressOf Me.OnGetTransactionsListingOperationCompleted
            End If
            ' Non-blocking listing request.
            Me.InvokeAsync("GetTransactionsListing", New Object() {GetTransactionsListingRequest}, Me.GetTransactionsListingOperationCompleted, userState)
        End Sub

        Private Sub OnGetTransactionsListingOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.GetTransactionsListingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetTransactionsListingCompleted.
                RaiseEvent GetTransactionsListingCompleted(Me, New GetTransactionsListingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetTransactionsListing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetTransactionsListingXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionsListingXML(ByVal GetTransactionsListingRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("TransactionsListingResponse")> TransactionsListingResponse
            ' The string travels in a GetTransactionsListingRequestXML element.
            Dim results() As Object = Me.Invoke("GetTransactionsListingXML", New Object() {GetTransactionsListingRequestXML})
            ' Same TransactionsListingResponse type.
            Return CType(results(0),TransactionsListingResponse)
        End Function

        Public Overloads Sub GetTransactionsListingXMLAsync(ByVal GetTransactionsListingRequestXML As String)
            ' Forwards with Nothing.
            Me.GetTransactionsListingXMLAsync(GetTransactionsListingRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetTransactionsListingXMLAsync(ByVal GetTransactionsListingRequestXML As String, ByVal userState As Object)
            ' Lazy string-form delegate.
            If (Me.GetTransactionsListingXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML listing completion.
                Me.GetTransactionsListingXMLOperationCompleted = AddressOf Me.OnGetTransactionsListingXMLOperationCompleted
            End If
            ' Queues GetTransactionsListingXML.
            Me.InvokeAsync("GetTransactionsListingXML", New Object() {GetTransactionsListingRequestXML}, Me.GetTransactionsListingXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetTransactionsListingXMLOperationCompleted(ByVal arg As Object)
            ' Dropped if unobserved.
            If (Not (Me.GetTransactionsListingXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetTransactionsListingXMLCompleted.
                RaiseEvent GetTransactionsListingXMLCompleted(Me, New GetTransactionsListingXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The PackagePickupChangeRequest element goes in and the PackagePickupChangeResponse
        ''' element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupChange", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupChange(<System.Xml.Serialization.XmlElementAttribute("PackagePickupChangeRequest")> ByVal PackagePickupChangeRequest As PackagePickupChangeRequest) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupChangeResponse")> PackagePickupChangeResponse
            ' Sends a PackagePickupChangeRequest element.
            Dim results() As Object = Me.Invoke("GetPackagePickupChange", New Object() {PackagePickupChangeRequest})
            ' Cast to PackagePickupChangeResponse.
            Return CType(results(0),PackagePickupChangeResponse)
        End Function

        Public Overloads Sub GetPackagePickupChangeAsync(ByVal PackagePickupChangeRequest As PackagePickupChangeRequest)
            ' Forwards with no userState.
            Me.GetPackagePickupChangeAsync(PackagePickupChangeRequest, Nothing)
        End Sub

        Public Overloads Sub GetPackagePickupChangeAsync(ByVal PackagePickupChangeRequest As PackagePickupChangeRequest, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.GetPackagePickupChangeOperationCompleted Is Nothing) Then
                ' Bound to the typed pickup change completion.
                Me.GetPackagePickupChangeOperationCompleted = AddressOf Me.OnGetPackagePickupChangeOperationCompleted
            End If
            ' Non-blocking pickup change.
            Me.InvokeAsync("GetPackagePickupChange", New Object() {PackagePickupChangeRequest}, Me.GetPackagePickupChangeOperationCompleted, userState)
        End Sub

        Private Sub OnGetPackagePickupChangeOperationCompleted(ByVal arg As Object)
            ' Needs a subscriber.
            If (Not (Me.GetPackagePickupChangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPackagePickupChangeCompleted.
                RaiseEvent GetPackagePickupChangeCompleted(Me, New GetPackagePickupChangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetPackagePickupChange.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupChangeXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupChangeXML(ByVal PackagePickupChangeRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupChangeResponse")> PackagePickupChangeResponse
            ' The string goes in a PackagePickupChangeRequestXML element.
            Dim results() As Object = Me.Invoke("GetPackagePickupChangeXML", New Object() {PackagePickupChangeRequestXML})
            ' Same PackagePickupChangeResponse type.
            Return CType(results(0),PackagePickupChangeResponse)
        End Function

        Public Overloads Sub GetPackagePickupChangeXMLAsync(ByVal PackagePickupChangeRequestXML As String)
            ' Forwards with Nothing.
            Me.GetPackagePickupChangeXMLAsync(PackagePickupChangeRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetPackagePickupChangeXMLAsync(ByVal PackagePickupChangeRequestXML As String, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetPackagePickupChangeXMLOperationCompleted Is Nothing) Then
                ' Bound to OnGetPackagePickupChangeXMLOperationCompleted.
                Me.GetPackagePickupChangeXMLOperationCompleted = AddressOf Me.OnGetPackagePickupChangeXMLOperationCompleted
            End If
            ' Queues GetPackagePickupChangeXML.
            Me.InvokeAsync("GetPackagePickupChangeXML", New Object() {PackagePickupChangeRequestXML}, Me.GetPackagePickupChangeXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetPackagePickupChangeXMLOperationCompleted(ByVal arg As Object)
            ' Skipped without handlers.
            If (Not (Me.GetPackagePickupChangeXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPackagePickupChangeXMLCompleted.
                RaiseEvent GetPackagePickupChangeXMLCompleted(Me, New GetPackagePickupChangeXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The PackagePickupAvailabilityRequest element goes in and the
        ''' PackagePickupAvailabilityResponse element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupAvailability", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupAvailability(<System.Xml.Serialization.XmlElementAttribute("PackagePickupAvailabilityRequest")> ByVal PackagePickupAvailabilityRequest As PackagePickupAvailabilityRequest) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupAvailabilityResponse")> PackagePickupAvailabilityResponse
            ' Sends a PackagePickupAvailabilityRequest element.
            Dim results() As Object = Me.Invoke("GetPackagePickupAvailability", New Object() {PackagePickupAvailabilityRequest})
            ' Cast to PackagePickupAvailabilityResponse.
            Return CType(results(0),PackagePickupAvailabilityResponse)
        End Function

        Public Overloads Sub GetPackagePickupAvailabilityAsync(ByVal PackagePickupAvailabilityRequest As PackagePickupAvailabilityRequest)
            ' Forwards with no userState.
            Me.GetPackagePickupAvailabilityAsync(PackagePickupAvailabilityRequest, Nothing)
        End Sub

        Public Overloads Sub GetPackagePickupAvailabilityAsync(ByVal PackagePickupAvailabilityRequest As PackagePickupAvailabilityRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetPackagePickupAvailabilityOperationCompleted Is Nothing) Then
                ' Bound to the typed availability completion.
                Me.GetPackagePickupAvailabilityOperationCompleted = AddressOf Me.OnGetPackagePickupAvailabilityOperationCompleted
            End If
            ' Non-blocking availability query.
            Me.InvokeAsync("GetPackagePickupAvailability", New Object() {PackagePickupAvailabilityRequest}, Me.GetPackagePickupAvailabilityOperationCompleted, userState)
        End Sub

        Private Sub OnGetPackagePickupAvailabilityOperationCompleted(ByVal arg As Object)
            ' Dropped when unobserved.
            If (Not (Me.GetPackagePickupAvailabilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPackagePickupAvailabilityCompleted.
                RaiseEvent GetPackagePickupAvailabilityCompleted(Me, New GetPackagePickupAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetPackagePickupAvailability.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupAvailabilityXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupAvailabilityXML(ByVal PackagePickupAvailabilityRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupAvailabilityResponse")> PackagePickupAvailabilityResponse
            ' The string travels in a PackagePickupAvailabilityRequestXML element.
            Dim results() As Object = Me.Invoke("GetPackagePickupAvailabilityXML", New Object() {PackagePickupAvailabilityRequestXML})
            ' Same availability response type.
            Return CType(results(0),PackagePickupAvailabilityResponse)
        End Function

        Public Overloads Sub GetPackagePickupAvailabilityXMLAsync(ByVal PackagePickupAvailabilityRequestXML As String)
            ' Forwards with Nothing.
            Me.GetPackagePickupAvailabilityXMLAsync(PackagePickupAvailabilityRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetPackagePickupAvailabilityXMLAsync(ByVal PackagePickupAvailabilityRequestXML As String, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.GetPackagePickupAvailabilityXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form availability completion.
                Me.GetPackagePickupAvailabilityXMLOperationCompleted = AddressOf Me.OnGetPackagePickupAvailabilityXMLOperationCompleted
            End If
            ' Queues GetPackagePickupAvailabilityXML.
            Me.InvokeAsync("GetPackagePickupAvailabilityXML", New Object() {PackagePickupAvailabilityRequestXML}, Me.GetPackagePickupAvailabilityXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetPackagePickupAvailabilityXMLOperationCompleted(ByVal arg As Object)
            ' No handlers, no event.
            If (Not (Me.GetPackagePickupAvailabilityXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPackagePickupAvailabilityXMLCompleted.
                RaiseEvent GetPackagePickupAvailabilityXMLCompleted(Me, New GetPackagePickupAvailabilityXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The PackagePickupRequest element goes in and the PackagePickupResponse element comes
        ''' back. Its change, availability and cancel siblings each use their own types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickup", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickup(<System.Xml.Serialization.XmlElementAttribute("PackagePickupRequest")> ByVal PackagePickupRequest As PackagePickupRequest) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupResponse")> PackagePickupResponse
            ' Sends a PackagePickupRequest element.
            Dim results() As Object = Me.Invoke("GetPackagePickup", New Object() {PackagePickupRequest})
            ' Cast to PackagePickupResponse.
            Return CType(results(0),PackagePickupResponse)
        End Function

        Public Overloads Sub GetPackagePickupAsync(ByVal PackagePickupRequest As PackagePickupRequest)
            ' Forwards with no userState.
            Me.GetPackagePickupAsync(PackagePickupRequest, Nothing)
        End Sub

        Public Overloads Sub GetPackagePickupAsync(ByVal PackagePickupRequest As PackagePickupRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetPackagePickupOperationCompleted Is Nothing) Then
                ' Bound to OnGetPackagePickupOperationCompleted.
                Me.GetPackagePickupOperationCompleted = AddressOf Me.OnGetPackagePickupOperationCompleted
            End If
            ' Non-blocking pickup request.
            Me.InvokeAsync("GetPackagePickup", New Object() {PackagePickupRequest}, Me.GetPackagePickupOperationCompleted, userState)
        End Sub

        Private Sub OnGetPackagePickupOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.GetPackagePickupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPackagePickupCompleted.
                RaiseEvent GetPackagePickupCompleted(Me, New GetPackagePickupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetPackagePickup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupXML(ByVal PackagePickupRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupResponse")> PackagePickupResponse
            ' The string goes in a PackagePickupRequestXML element.
            Dim results() As Object = Me.Invoke("GetPackagePickupXML", New Object() {PackagePickupRequestXML})
            ' Same PackagePickupResponse type.
            Return CType(results(0),PackagePickupResponse)
        End Function

        Public Overloads Sub GetPackagePickupXMLAsync(ByVal PackagePickupRequestXML As String)
            ' Forwards with Nothing.
            Me.GetPackagePickupXMLAsync(PackagePickupRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetPackagePickupXMLAsync(ByVal PackagePickupRequestXML As String, ByVal userState As Object)
            ' Lazy string-form delegate.
            If (Me.GetPackagePickupXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML pickup completion.
                Me.GetPackagePickupXMLOperationCompleted = AddressOf Me.OnGetPackagePickupXMLOperationCompleted
            End If
            ' Queues GetPackagePickupXML.
            Me.InvokeAsync("GetPackagePickupXML", New Object() {PackagePickupRequestXML}, Me.GetPackagePickupXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetPackagePickupXMLOperationCompleted(ByVal arg As Object)
            ' Dropped if unobserved.
            If (Not (Me.GetPackagePickupXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPackagePickupXMLCompleted.
                RaiseEvent GetPackagePickupXMLCompleted(Me, New GetPackagePickupXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The PackagePickupCancelRequest element goes in and the PackagePickupCancelResponse
        ''' element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupCancel", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupCancel(<System.Xml.Serialization.XmlElementAttribute("PackagePickupCancelRequest")> ByVal PackagePickupCancelRequest As PackagePickupCancelRequest) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupCancelResponse")> PackagePickupCancelResponse
            ' Sends a PackagePickupCancelRequest element.
            Dim results() As Object = Me.Invoke("GetPackagePickupCancel", New Object() {PackagePickupCancelRequest})
            ' Cast to PackagePickupCancelResponse.
            Return CType(results(0),PackagePickupCancelResponse)
        End Function

        Public Overloads Sub GetPackagePickupCancelAsync(ByVal PackagePickupCancelRequest As PackagePickupCancelRequest)
            ' Forwards with no userState.
            Me.GetPackagePickupCancelAsync(PackagePickupCancelRequest, Nothing)
        End Sub

        Public Overloads Sub GetPackagePickupCancelAsync(ByVal PackagePickupCancelRequest As PackagePickupCancelRequest, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.GetPackagePickupCancelOperationCompleted Is Nothing) Then
                ' Bound to the typed pickup cancel completion.
                Me.GetPackagePickupCancelOperationCompleted = AddressOf Me.OnGetPackagePickupCancelOperationCompleted
            End If
            ' Non-blocking pickup cancel. This is a service call, unrelated to CancelAsync, which
            ' only abandons a pending call on this client.
            Me.InvokeAsync("GetPackagePickupCancel", New Object() {PackagePickupCancelRequest}, Me.GetPackagePickupCancelOperationCompleted, userState)
        End Sub

        Private Sub OnGetPackagePickupCancelOperationCompleted(ByVal arg As Object)
            ' Needs a subscriber.
            If (Not (Me.GetPackagePickupCancelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPackagePickupCancelCompleted.
                RaiseEvent GetPackagePickupCancelCompleted(Me, New GetPackagePickupCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetPackagePickupCancel.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupCancelXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupCancelXML(ByVal PackagePickupCancelRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupCancelResponse")> PackagePickupCancelResponse
            ' The string travels in a PackagePickupCancelRequestXML element.
            Dim results() As Object = Me.Invoke("GetPackagePickupCancelXML", New Object() {PackagePickupCancelRequestXML})
            ' Same cancel response type.
            Return CType(results(0),PackagePickupCancelResponse)
        End Function

        Public Overloads Sub GetPackagePickupCancelXMLAsync(ByVal PackagePickupCancelRequestXML As String)
            ' Forwards with Nothing.
            Me.GetPackagePickupCancelXMLAsync(PackagePickupCancelRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetPackagePickupCancelXMLAsync(ByVal PackagePickupCancelRequestXML As String, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetPackagePickupCancelXMLOperationCompleted Is Nothing) Then
                ' Bound to OnGetPackagePickupCancelXMLOperationCompleted.
                Me.GetPackagePickupCancelXMLOperationCompleted = AddressOf Me.OnGetPackagePickupCancelXMLOperationCompleted
            End If
            ' Queues GetPackagePickupCancelXML.
            Me.InvokeAsync("GetPackagePickupCancelXML", New Object() {PackagePickupCancelRequestXML}, Me.GetPackagePickupCancelXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetPackagePickupCancelXMLOperationCompleted(ByVal arg As Object)
            ' Skipped without handlers.
            If (Not (Me.GetPackagePickupCancelXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPackagePickupCancelXMLCompleted.
                RaiseEvent GetPackagePickupCancelXMLCompleted(Me, New GetPackagePickupCancelXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Reuses the PostageRateRequest type and the PostageRateRequest and PostageRateResponse
        ''' element names from CalculatePostageRate, but reads the reply into
        ''' PostageRateTableResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPostageRateTable", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPostageRateTable(<System.Xml.Serialization.XmlElementAttribute("PostageRateRequest")> ByVal PostageRateRequest As PostageRateRequest) As <System.Xml.Serialization.XmlElementAttribute("PostageRateResponse")> PostageRateTableResponse
            ' Sent under the GetPostageRateTable action with the same request element
            ' CalculatePostageRate uses.
            Dim results() As Object = Me.Invoke("GetPostageRateTable", New Object() {PostageRateRequest})
            ' Cast to PostageRateTableResponse. Casting to PostageRateResponse here would fail,
            ' because the serializer builds the table type.
            Return CType(results(0),PostageRateTableResponse)
        End Function

        Public Overloads Sub GetPostageRateTableAsync(ByVal PostageRateRequest As PostageRateRequest)
            ' Forwards with no userState.
            Me.GetPostageRateTableAsync(PostageRateRequest, Nothing)
        End Sub

        Public Overloads Sub GetPostageRateTableAsync(ByVal PostageRateRequest As PostageRateRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetPostageRateTableOperationCompleted Is Nothing) Then
                ' Bound to the rate table completion, not the CalculatePostageRate one.
                Me.GetPostageRateTableOperationCompleted = AddressOf Me.OnGetPostageRateTableOperationCompleted
            End If
            ' Non-blocking rate table request.
            Me.InvokeAsync("GetPostageRateTable", New Object() {PostageRateRequest}, Me.GetPostageRateTableOperationCompleted, userState)
        End Sub

        Private Sub OnGetPostageRateTableOperationCompleted(ByVal arg As Object)
            ' Dropped when unobserved.
            If (Not (Me.GetPostageRateTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPostageRateTableCompleted.
                RaiseEvent GetPostageRateTableCompleted(Me, New GetPostageRateTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetPostageRateTable. It also reads a PostageRateResponse element as
        ''' PostageRateTableResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPostageRateTableXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPostageRateTableXML(ByVal PostageRateRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PostageRateResponse")> PostageRateTableResponse
            ' The string goes in a PostageRateRequestXML element, the same name
            ' CalculatePostageRateXML uses.
            Dim results() As Object = Me.Invoke("GetPostageRateTableXML", New Object() {PostageRateRequestXML})
            ' Cast to PostageRateTableResponse.
            Return CType(results(0),PostageRateTableResponse)
        End Function

        Public Overloads Sub GetPostageRateTableXMLAsync(ByVal PostageRateRequestXML As String)
            ' Forwards with Nothing.
            Me.GetPostageRateTableXMLAsync(PostageRateRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetPostageRateTableXMLAsync(ByVal PostageRateRequestXML As String, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.GetPostageRateTableXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form rate table completion.
                Me.GetPostageRateTableXMLOperationCompleted = AddressOf Me.OnGetPostageRateTableXMLOperationCompleted
            End If
            ' Queues GetPostageRateTableXML.
            Me.InvokeAsync("GetPostageRateTableXML", New Object() {PostageRateRequestXML}, Me.GetPostageRateTableXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetPostageRateTableXMLOperationCompleted(ByVal arg As Object)
            ' No handlers, no event.
            If (Not (Me.GetPostageRateTableXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetPostageRateTableXMLCompleted.
                RaiseEvent GetPostageRateTableXMLCompleted(Me, New GetPostageRateTableXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The parameter is named GetSCANRequest but typed SCANRequest. The reply element is
        ''' GetSCANResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetSCAN", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSCAN(<System.Xml.Serialization.XmlElementAttribute("GetSCANRequest")> ByVal GetSCANRequest As SCANRequest) As <System.Xml.Serialization.XmlElementAttribute("GetSCANResponse")> SCANResponse
            ' The SCANRequest object is written under the GetSCANRequest element name.
            Dim results() As Object = Me.Invoke("GetSCAN", New Object() {GetSCANRequest})
            ' Cast to SCANResponse.
            Return CType(results(0),SCANResponse)
        End Function

        Public Overloads Sub GetSCANAsync(ByVal GetSCANRequest As SCANRequest)
            ' Forwards with no userState.
            Me.GetSCANAsync(GetSCANRequest, Nothing)
        End Sub

        Public Overloads Sub GetSCANAsync(ByVal GetSCANRequest As SCANRequest, ByVal userState As Object)
            ' Lazy delegate check.
            If (Me.GetSCANOperationCompleted Is Nothing) Then
                ' Bound to OnGetSCANOperationCompleted.
                Me.GetSCANOperationCompleted = AddressOf Me.OnGetSCANOperationCompleted
            End If
            ' Non-blocking GetSCAN.
            Me.InvokeAsync("GetSCAN", New Object() {GetSCANRequest}, Me.GetSCANOperationCompleted, userState)
        End Sub

        Private Sub OnGetSCANOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.GetSCANCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetSCANCompleted.
                RaiseEvent GetSCANCompleted(Me, New GetSCANCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Unlike the typed form, this twin expects the reply element SCANResponse, not
        ''' GetSCANResponse. The two forms read differently named elements into the same
        ''' SCANResponse type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetSCANXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSCANXML(ByVal GetSCANRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("SCANResponse")> SCANResponse
            ' The string travels in a GetSCANRequestXML element, and the reply is expected under
            ' SCANResponse.
            Dim results() As Object = Me.Invoke("GetSCANXML", New Object() {GetSCANRequestXML})
            ' Same SCANResponse type as the typed call.
            Return CType(results(0),SCANResponse)
        End Function

        Public Overloads Sub GetSCANXMLAsync(ByVal GetSCANRequestXML As String)
            ' Forwards with Nothing.
            Me.GetSCANXMLAsync(GetSCANRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetSCANXMLAsync(ByVal GetSCANRequestXML As String, ByVal userState As Object)
            ' Lazy string-form delegate.
            If (Me.GetSCANXMLOperationCompleted Is Nothing) Then
                ' Bound to the XML SCAN completion.
                Me.GetSCANXMLOperationCompleted = AddressOf Me.OnGetSCANXMLOperationCompleted
            End If
            ' Queues GetSCANXML.
            Me.InvokeAsync("GetSCANXML", New Object() {GetSCANRequestXML}, Me.GetSCANXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetSCANXMLOperationCompleted(ByVal arg As Object)
            ' Dropped if unobserved.
            If (Not (Me.GetSCANXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetSCANXMLCompleted.
                RaiseEvent GetSCANXMLCompleted(Me, New GetSCANXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The RefundRequest element goes in and the RefundResponse element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetRefund", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRefund(<System.Xml.Serialization.XmlElementAttribute("RefundRequest")> ByVal RefundRequest As RefundRequest) As <System.Xml.Serialization.XmlElementAttribute("RefundResponse")> RefundResponse
            ' Sends a RefundRequest element inside a GetRefund wrapper.
            Dim results() As Object = Me.Invoke("GetRefund", New Object() {RefundRequest})
            ' Cast to RefundResponse.
            Return CType(results(0),RefundResponse)
        End Function

        Public Overloads Sub GetRefundAsync(ByVal RefundRequest As RefundRequest)
            ' Forwards with no userState, so this refund call cannot be cancelled by token.
            Me.GetRefundAsync(RefundRequest, Nothing)
        End Sub

        Public Overloads Sub GetRefundAsync(ByVal RefundRequest As RefundRequest, ByVal userState As Object)
            If (Me.GetRefundOperationCompleted Is Nothing) Then
                ' Bound to OnGetRefundOperationCompleted on first use.
                Me.GetRefundOperationCompleted = AddressOf Me.OnGetRefundOperationCompleted
            End If
            ' A refund requested through this overload reports only through GetRefundCompleted.
            ' Check Error and Cancelled there before using the result.
            Me.InvokeAsync("GetRefund", New Object() {RefundRequest}, Me.GetRefundOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion entry point for typed refund calls.
        ''' </summary>
        Private Sub OnGetRefundOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.GetRefundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetRefundCompleted with the outcome captured by the base.
                RaiseEvent GetRefundCompleted(Me, New GetRefundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' String twin of GetRefund.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetRefundXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRefundXML(ByVal RefundRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("RefundResponse")> RefundResponse
            ' The string goes in a RefundRequestXML element.
            Dim results() As Object = Me.Invoke("GetRefundXML", New Object() {RefundRequestXML})
            ' Same RefundResponse type as the typed call.
            Return CType(results(0),RefundResponse)
        End Function

        Public Overloads Sub GetRefundXMLAsync(ByVal RefundRequestXML As String)
            ' Forwards with Nothing.
            Me.GetRefundXMLAsync(RefundRequestXML, Nothing)
        End Sub

        Public Overloads Sub GetRefundXMLAsync(ByVal RefundRequestXML As String, ByVal userState As Object)
            ' First-use delegate check.
            If (Me.GetRefundXMLOperationCompleted Is Nothing) Then
                ' Bound to the string-form refund completion.
                Me.GetRefundXMLOperationCompleted = AddressOf Me.OnGetRefundXMLOperationCompleted
            End If
            ' Queues GetRefundXML.
            Me.InvokeAsync("GetRefundXML", New Object() {RefundRequestXML}, Me.GetRefundXMLOperationCompleted, userState)
        End Sub

        Private Sub OnGetRefundXMLOperationCompleted(ByVal arg As Object)
            ' Skipped without subscribers.
            If (Not (Me.GetRefundXMLCompletedEvent) Is Nothing) Then
                ' The handler receives the Results array itself; which index holds the response
                ' follows the same one-value rule as the blocking call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetRefundXMLCompleted, the last completion event this class raises.
                RaiseEvent GetRefundXMLCompleted(Me, New GetRefundXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Makes the base cancel method callable from outside. It cancels the pending Async call
        ''' that was started with this same userState object. Blocking calls are not affected.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' A userState that matches no pending call is ignored by the base.
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Decides whether a Url points at a service on this machine. A Url of Nothing gives False
        ''' without parsing. Any other string must be an absolute URI. Examples: localhost on port
        ''' 8080 gives True; localhost on the default port 80 gives False. A numeric loopback
        ''' address on port 8080 also gives False, because only the host text is compared, not what
        ''' it resolves to.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing Url counts as not local, so the Url setter and the constructor can run
            ' before any endpoint is known.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returns before New Uri, which would throw on Nothing.
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed string. That exception
            ' reaches whoever assigned Url, including the constructor when the setting holds such
            ' a value.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions are required. The host comparison is ordinal and ignores case, so
            ' "LOCALHOST" matches, while a machine name that resolves locally does not.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Only this branch enables the local credential handling in the constructor and
                ' the Url setter.
                Return true
            End If
            ' Every remote host, and localhost below port 1024, ends here.
            Return false
        End Function
    End Class

End Namespace
