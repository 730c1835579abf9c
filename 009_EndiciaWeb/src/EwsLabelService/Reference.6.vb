Option Strict Off
Option Explicit On

Namespace EwsLabelService
    
    ''' <summary>
    ''' Each member name is the exact XML text, and matching is case-sensitive. Renaming a member
    ''' changes the wire value, and reordering changes the stored integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum AccountTypes
        
        USPS
        
        Retail
    End Enum
    
    ''' <summary>
    ''' Processed is 0, so an unset field of this type reads as Processed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum AdjustmentStatus
        
        Processed
        
        Refunded
        
        Pending
    End Enum
    
    ''' <summary>
    ''' Each operation has a plain and an XML handler type. A handler must match the one it is
    ''' attached to, because the argument types differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub BuyPostageCompletedEventHandler(ByVal sender As Object, ByVal e As BuyPostageCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub BuyPostageXMLCompletedEventHandler(ByVal sender As Object, ByVal e As BuyPostageXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculateDdpRateCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateDdpRateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculateDdpRateXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculateDdpRateXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculatePostageRateCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculatePostageRateXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRateXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculatePostageRatesCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRatesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CalculatePostageRatesXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CalculatePostageRatesXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ChangePassPhraseCompletedEventHandler(ByVal sender As Object, ByVal e As ChangePassPhraseCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ChangePassPhraseXMLCompletedEventHandler(ByVal sender As Object, ByVal e As ChangePassPhraseXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CloseAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CloseAccountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CloseAccountXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CloseAccountXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CreateDhlgmManifestCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDhlgmManifestCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CreateDhlgmManifestXMLCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDhlgmManifestXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Declaration order sets the integer values. January is 0 and December is 11, so a calendar
    ''' month m maps to CType(m - 1, CreditCardMonth), and 3 gives March. The serializer sends the
    ''' name, for example "March", not the number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum CreditCardMonth
        
        January
        
        February
        
        March
        
        April
        
        May
        
        June
        
        July
        
        August
        
        September
        
        October
        
        November
        
        December
    End Enum
    
    ''' <summary>
    ''' Names go out as written, for example "AmericanExpress". Inserting a member ahead of another
    ''' shifts the integer values of those after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum CreditCardType
        
        Visa
        
        Mastercard
        
        AmericanExpress
        
        CarteBlanche
        
        Discover
        
        DinersClub
    End Enum
    
    ''' <summary>
    ''' Approved is 0, so an unset field of this type reads as Approved rather than Pending.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum DisputeStatus
        
        Approved
        
        Pending
        
        Rejected
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAccountStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAccountStatusXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountStatusXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetChallengeQuestionCompletedEventHandler(ByVal sender As Object, ByVal e As GetChallengeQuestionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetChallengeQuestionXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetChallengeQuestionXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetExtraServiceRatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtraServiceRatesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetExtraServiceRatesXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtraServiceRatesXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupAvailabilityCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupAvailabilityXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupAvailabilityXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupCancelCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupCancelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupCancelXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupCancelXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupChangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupChangeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupChangeXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupChangeXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPackagePickupXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackagePickupXMLCompletedEventArgs)
    
    ''' <summary>
    ''' The uppercase names are the wire text. A value spelled "Current" would not match CURRENT
    ''' when read back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum GetPackageStatus
        
        CURRENT
        
        COMPLETE
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPicNumberCompletedEventHandler(ByVal sender As Object, ByVal e As GetPicNumberCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPicNumberXmlCompletedEventHandler(ByVal sender As Object, ByVal e As GetPicNumberXmlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPostageLabelCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageLabelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPostageLabelXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageLabelXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPostageRateTableCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageRateTableCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetPostageRateTableXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetPostageRateTableXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetRefundCompletedEventHandler(ByVal sender As Object, ByVal e As GetRefundCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetRefundXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetRefundXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetRetailAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As GetRetailAccountsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetRetailAccountsXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetRetailAccountsXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSCANCompletedEventHandler(ByVal sender As Object, ByVal e As GetSCANCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSCANXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetSCANXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetTransactionsListingCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionsListingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetTransactionsListingXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionsListingXMLCompletedEventArgs)
    
    ''' <summary>
    ''' ALL is 0, so an unset field of this type asks for every transaction type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum GetTransactionsType
        
        ALL
        
        PRINTS
        
        PURCHASES
        
        ADJUSTMENTS
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetUserSignUpCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSignUpCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetUserSignUpXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSignUpXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetVersionXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub HandleDHLeCManifestCompletedEventHandler(ByVal sender As Object, ByVal e As HandleDHLeCManifestCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub HandleDHLeCManifestXMLCompletedEventHandler(ByVal sender As Object, ByVal e As HandleDHLeCManifestXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Names are sent as text. CPP must stay uppercase to match incoming values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum MailDiscount
        
        ComBase
        
        CPP
        
        Custom
    End Enum
    
    ''' <summary>
    ''' None is 2, not 0. An unset field of this type therefore reads as All, not None.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum ManifestType
        
        All
        
        GlobalPost
        
        None
        
        USPS
    End Enum
    
    ''' <summary>
    ''' There is no Flags attribute, so Both is a member of its own. Postage Or ServiceFees is 0 Or
    ''' 1 = 1, which is ServiceFees, not Both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum PaymentTypes
        
        Postage
        
        ServiceFees
        
        Both
    End Enum
    
    ''' <summary>
    ''' Approved is 0, so an unset field of this type reads as Approved.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum RefundStatus
        
        Approved
        
        DeniedInvalid
    End Enum
    
    ''' <summary>
    ''' Undefined is 0, so an unset field of this type reads as Undefined. Physical, Electronic and
    ''' Both are 1, 2 and 3, but without a Flags attribute Both is serialized as "Both", not as a
    ''' combination.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum RefundType
        
        Undefined
        
        Physical
        
        Electronic
        
        Both
        
        SmartSaver
    End Enum
    
    ''' <summary>
    ''' Create is 0, so an unset field of this type requests Create.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum RequestType
        
        Create
        
        Resubmit
        
        Reprint
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ResetSuspendedAccountCompletedEventHandler(ByVal sender As Object, ByVal e As ResetSuspendedAccountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ResetSuspendedAccountXMLCompletedEventHandler(ByVal sender As Object, ByVal e As ResetSuspendedAccountXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Identifiers cannot start with a digit. XmlEnum therefore binds the wire text "0" and "1" to
    ''' Item0 and Item1, and that text, not the member name, is what the service sees.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum RespVersion
        
        ''' <summary>
        ''' Sent and read as the text "0". Renaming Item0 leaves the wire value unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("0")>  _
        Item0
        
        <System.Xml.Serialization.XmlEnumAttribute("1")>  _
        Item1
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SetAccountFeatureOptInCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountFeatureOptInCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SetAccountFeatureOptInXMLCompletedEventHandler(ByVal sender As Object, ByVal e As SetAccountFeatureOptInXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub StatusRequestCompletedEventHandler(ByVal sender As Object, ByVal e As StatusRequestCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub StatusRequestXMLCompletedEventHandler(ByVal sender As Object, ByVal e As StatusRequestXMLCompletedEventArgs)
    
    ''' <summary>
    ''' ALL is 0, so an unset field of this type matches every refund status. The uppercase names
    ''' are the exact wire text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Enum TransactionRefundStatus
        
        ALL
        
        SUBMITTED
        
        VALIDATED
        
        REJECTED
        
        REFUNDED
        
        MANUAL
    End Enum
    
End Namespace
