' Plain data classes that mirror the XML types of a shipping web service, so that XmlSerializer
' can turn request objects into XML and read them back. Each class keeps its state in private
' fields behind get/set properties that do no checking. Any value, including Nothing, is stored
' exactly as given, and validity is left to the service that receives the XML. The classes nest
' into a tree: ShipmentSpecialServicesRequested holds one optional detail object per service, and
' those details reuse Party, Contact, Address, ContactAndAddress, Money and TrackingId. For an
' optional value-type member, the caller must also set its matching Specified flag to True, or the
' serializer leaves the element out.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ShipOne_v14
    
    ''' <summary>
    ''' An amount together with its currency code. Every class here carries the same attributes:
    ''' Serializable permits runtime serialization, DebuggerStepThrough makes the debugger step over
    ''' the accessors, and XmlType puts the type in the service's XML namespace, so element names
    ''' must match that schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Money
        
        ''' <summary>
        ''' The currency code is a free string with no check on its content. When it is Nothing,
        ''' XmlSerializer writes no Currency element instead of an empty one.
        ''' </summary>
        Private currencyField As String
        
        ''' <summary>
        ''' The Decimal has no Specified companion, so it is always written. A Money object whose
        ''' amount was never set sends 0; for example, a CodCollectionAmount created but not filled
        ''' in goes out as an amount of 0 rather than being omitted.
        ''' </summary>
        Private amountField As Decimal
        
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One party to the shipment: account number, tax identifiers, contact and address. The same
    ''' type serves as the payor's responsible party, the CodRecipient and the
    ''' DeliveryOnInvoiceAcceptanceDetail recipient, so any change to its shape affects all three
    ''' places.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Party
        
        ''' <summary>
        ''' Held as a string, so the account number is sent character for character, keeping leading
        ''' zeros and any formatting the caller supplies.
        ''' </summary>
        Private accountNumberField As String
        
        ''' <summary>
        ''' Nothing and an empty array give the same result: no Tins elements at all, because the
        ''' array is written flat with no wrapper element.
        ''' </summary>
        Private tinsField() As TaxpayerIdentification
        
        Private contactField As Contact
        
        Private addressField As Address
        
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement with a name flattens the array. Each entry becomes its own Tins element
        ''' directly under Party, in index order; for example, two entries give two sibling Tins
        ''' elements and no enclosing list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Tins")>  _
        Public Property Tins() As TaxpayerIdentification()
            Get
                Return Me.tinsField
            End Get
            Set
                Me.tinsField = value
            End Set
        End Property
        
        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A taxpayer identifier of a given kind, with a usage string and an optional validity window
    ''' made of effective and expiration dates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class TaxpayerIdentification
        
        ''' <summary>
        ''' The enum has no Specified companion, so it is always serialized. If the caller never
        ''' sets it, the enum's zero value is sent.
        ''' </summary>
        Private tinTypeField As TinType
        
        Private numberField As String
        
        Private usageField As String
        
        ''' <summary>
        ''' There is no DataType on this property, so it maps to a full date and time and the
        ''' time-of-day part is written too. Compare ReturnAssociationDetail.ShipDate, which sends
        ''' only the date.
        ''' </summary>
        Private effectiveDateField As Date
        
        ''' <summary>
        ''' Controls whether EffectiveDate reaches the XML. It starts as False, so a date set
        ''' without also setting this flag is silently dropped from the request.
        ''' </summary>
        Private effectiveDateFieldSpecified As Boolean
        
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        Public Property TinType() As TinType
            Get
                Return Me.tinTypeField
            End Get
            Set
                Me.tinTypeField = value
            End Set
        End Property
        
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        Public Property Usage() As String
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
        
        Public Property EffectiveDate() As Date
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, while XmlSerializer still uses it
        ''' through the Specified naming pattern. On reading, the serializer sets it to True when an
        ''' EffectiveDate element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EffectiveDateSpecified() As Boolean
            Get
                Return Me.effectiveDateFieldSpecified
            End Get
            Set
                Me.effectiveDateFieldSpecified = value
            End Set
        End Property
        
        Public Property ExpirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExpirationDate follows the same pairing. The caller must set both ExpirationDate and
        ''' ExpirationDateSpecified = True; a date set with the flag still False sends no expiration
        ''' at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExpirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Contact details for a person or company. Every member is a string, so each is omitted from
    ''' the XML when Nothing and sent verbatim otherwise. No format checks are made on phone, pager,
    ''' fax or e-mail values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Contact
        
        ''' <summary>
        ''' An optional identifier for the contact, kept separate from the name fields and sent only
        ''' when not Nothing.
        ''' </summary>
        Private contactIdField As String
        
        Private personNameField As String
        
        Private titleField As String
        
        Private companyNameField As String
        
        ''' <summary>
        ''' The phone number and extension are stored separately and neither is parsed. An extension
        ''' typed into PhoneNumber is therefore sent as part of the number rather than moved into
        ''' PhoneExtension.
        ''' </summary>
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
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        Public Property PersonName() As String
            Get
                Return Me.personNameField
            End Get
            Set
                Me.personNameField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        Public Property PhoneExtension() As String
            Get
                Return Me.phoneExtensionField
            End Get
            Set
                Me.phoneExtensionField = value
            End Set
        End Property
        
        Public Property TollFreePhoneNumber() As String
            Get
                Return Me.tollFreePhoneNumberField
            End Get
            Set
                Me.tollFreePhoneNumberField = value
            End Set
        End Property
        
        Public Property PagerNumber() As String
            Get
                Return Me.pagerNumberField
            End Get
            Set
                Me.pagerNumberField = value
            End Set
        End Property
        
        Public Property FaxNumber() As String
            Get
                Return Me.faxNumberField
            End Get
            Set
                Me.faxNumberField = value
            End Set
        End Property
        
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set
                Me.eMailAddressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A postal address, used inside Party, inside ContactAndAddress, and so within the
    ''' hold-location and financial-institution details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Address
        
        ''' <summary>
        ''' Lines are sent in array order, with one StreetLines element per entry and no wrapper.
        ''' Reordering the array changes the order in the request, and an empty or Nothing array
        ''' sends no street lines.
        ''' </summary>
        Private streetLinesField() As String
        
        Private cityField As String
        
        ''' <summary>
        ''' State/province, postal, urbanization and country codes are plain strings. Each one is
        ''' included only when not Nothing, and none is checked against the country.
        ''' </summary>
        Private stateOrProvinceCodeField As String
        
        Private postalCodeField As String
        
        Private urbanizationCodeField As String
        
        Private countryCodeField As String
        
        Private countryNameField As String
        
        ''' <summary>
        ''' A Boolean's default of False cannot be told apart from "not set", which is why it
        ''' travels with ResidentialSpecified. Without that flag the service receives no Residential
        ''' element at all, rather than False.
        ''' </summary>
        Private residentialField As Boolean
        
        Private residentialFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute("StreetLines")>  _
        Public Property StreetLines() As String()
            Get
                Return Me.streetLinesField
            End Get
            Set
                Me.streetLinesField = value
            End Set
        End Property
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set
                Me.stateOrProvinceCodeField = value
            End Set
        End Property
        
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        Public Property UrbanizationCode() As String
            Get
                Return Me.urbanizationCodeField
            End Get
            Set
                Me.urbanizationCodeField = value
            End Set
        End Property
        
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
        
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set
                Me.residentialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Residential = True alone sends nothing. The element appears only when
        ''' ResidentialSpecified is also True, and with the flag True and Residential left False it
        ''' sends an explicit false.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ResidentialSpecified() As Boolean
            Get
                Return Me.residentialFieldSpecified
            End Get
            Set
                Me.residentialFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A contact paired with an address, without the account number or tax identifiers that Party
    ''' adds. CodDetail uses it for the financial institution, and HoldAtLocationDetail uses it for
    ''' the location.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ContactAndAddress
        
        Private contactField As Contact
        
        Private addressField As Address
        
        Public Property Contact() As Contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
        
        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' How a shipment is paid for: a payment type plus the payor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Payment
        
        ''' <summary>
        ''' The enum has no Specified flag, so it is always serialized; if it is left unset, the
        ''' enum's zero value is sent as the payment type.
        ''' </summary>
        Private paymentTypeField As PaymentType
        
        ''' <summary>
        ''' When Nothing, no Payor element is written. Serializing a payor's account requires
        ''' building Payment, then Payor, then ResponsibleParty in that nesting.
        ''' </summary>
        Private payorField As Payor
        
        Public Property PaymentType() As PaymentType
            Get
                Return Me.paymentTypeField
            End Get
            Set
                Me.paymentTypeField = value
            End Set
        End Property
        
        Public Property Payor() As Payor
            Get
                Return Me.payorField
            End Get
            Set
                Me.payorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single Party as ResponsibleParty, adding one level of nesting to the XML between
    ''' Payment and the party data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Payor
        
        Private responsiblePartyField As Party
        
        Public Property ResponsibleParty() As Party
            Get
                Return Me.responsiblePartyField
            End Get
            Set
                Me.responsiblePartyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Lists the requested shipment-level special services and holds one optional detail object per
    ''' service. Nothing here ties an entry in SpecialServiceTypes to its detail object. A detail
    ''' object that is filled in but whose type is not listed is still serialized, and a listed type
    ''' without a detail is sent as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ShipmentSpecialServicesRequested
        
        ''' <summary>
        ''' Written flat: each requested service type becomes a separate SpecialServiceTypes element
        ''' in array order. Nothing or an empty array sends none.
        ''' </summary>
        Private specialServiceTypesField() As ShipmentSpecialServiceType
        
        ''' <summary>
        ''' This and every detail field below start as Nothing and are independent of one another.
        ''' Only the ones the caller fills in produce elements, so setting a detail is what makes it
        ''' appear in the request.
        ''' </summary>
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
        ''' A duplicate value in the array is sent twice, as two identical SpecialServiceTypes
        ''' elements; nothing removes repeats.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As ShipmentSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
        
        Public Property CodDetail() As CodDetail
            Get
                Return Me.codDetailField
            End Get
            Set
                Me.codDetailField = value
            End Set
        End Property
        
        Public Property DeliveryOnInvoiceAcceptanceDetail() As DeliveryOnInvoiceAcceptanceDetail
            Get
                Return Me.deliveryOnInvoiceAcceptanceDetailField
            End Get
            Set
                Me.deliveryOnInvoiceAcceptanceDetailField = value
            End Set
        End Property
        
        Public Property HoldAtLocationDetail() As HoldAtLocationDetail
            Get
                Return Me.holdAtLocationDetailField
            End Get
            Set
                Me.holdAtLocationDetailField = value
            End Set
        End Property
        
        Public Property EMailNotificationDetail() As EMailNotificationDetail
            Get
                Return Me.eMailNotificationDetailField
            End Get
            Set
                Me.eMailNotificationDetailField = value
            End Set
        End Property
        
        Public Property ReturnShipmentDetail() As ReturnShipmentDetail
            Get
                Return Me.returnShipmentDetailField
            End Get
            Set
                Me.returnShipmentDetailField = value
            End Set
        End Property
        
        Public Property PendingShipmentDetail() As PendingShipmentDetail
            Get
                Return Me.pendingShipmentDetailField
            End Get
            Set
                Me.pendingShipmentDetailField = value
            End Set
        End Property
        
        Public Property InternationalControlledExportDetail() As InternationalControlledExportDetail
            Get
                Return Me.internationalControlledExportDetailField
            End Get
            Set
                Me.internationalControlledExportDetailField = value
            End Set
        End Property
        
        Public Property InternationalTrafficInArmsRegulationsDetail() As InternationalTrafficInArmsRegulationsDetail
            Get
                Return Me.internationalTrafficInArmsRegulationsDetailField
            End Get
            Set
                Me.internationalTrafficInArmsRegulationsDetailField = value
            End Set
        End Property
        
        Public Property ShipmentDryIceDetail() As ShipmentDryIceDetail
            Get
                Return Me.shipmentDryIceDetailField
            End Get
            Set
                Me.shipmentDryIceDetailField = value
            End Set
        End Property
        
        Public Property HomeDeliveryPremiumDetail() As HomeDeliveryPremiumDetail
            Get
                Return Me.homeDeliveryPremiumDetailField
            End Get
            Set
                Me.homeDeliveryPremiumDetailField = value
            End Set
        End Property
        
        Public Property FreightGuaranteeDetail() As FreightGuaranteeDetail
            Get
                Return Me.freightGuaranteeDetailField
            End Get
            Set
                Me.freightGuaranteeDetailField = value
            End Set
        End Property
        
        Public Property EtdDetail() As EtdDetail
            Get
                Return Me.etdDetailField
            End Get
            Set
                Me.etdDetailField = value
            End Set
        End Property
        
        Public Property CustomDeliveryWindowDetail() As CustomDeliveryWindowDetail
            Get
                Return Me.customDeliveryWindowDetailField
            End Get
            Set
                Me.customDeliveryWindowDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The collection settings for one shipment: the amount to collect, how transportation charges
    ''' are added, the collection type, who receives the funds, the financial institution, the
    ''' remit-to name, an optional reference indicator and a return tracking ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CodDetail
        
        ''' <summary>
        ''' When Nothing, the amount element is omitted entirely. A Money object with no amount set
        ''' instead sends 0, as Money.Amount is always written.
        ''' </summary>
        Private codCollectionAmountField As Money
        
        Private addTransportationChargesDetailField As CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' CollectionType is always serialized because it has no Specified flag; an unset value
        ''' sends the enum's zero value.
        ''' </summary>
        Private collectionTypeField As CodCollectionType
        
        ''' <summary>
        ''' Reuses Party, so the COD recipient can carry an account number and tax identifiers as
        ''' well as a contact and address.
        ''' </summary>
        Private codRecipientField As Party
        
        ''' <summary>
        ''' Only a contact and an address are kept for the financial institution, through
        ''' ContactAndAddress, with no account data.
        ''' </summary>
        Private financialInstitutionContactAndAddressField As ContactAndAddress
        
        Private remitToNameField As String
        
        ''' <summary>
        ''' An optional enum. It reaches the XML only when ReferenceIndicatorSpecified is True,
        ''' regardless of the value stored here.
        ''' </summary>
        Private referenceIndicatorField As CodReturnReferenceIndicatorType
        
        Private referenceIndicatorFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested TrackingId. When Nothing, no ReturnTrackingId element is written.
        ''' </summary>
        Private returnTrackingIdField As TrackingId
        
        Public Property CodCollectionAmount() As Money
            Get
                Return Me.codCollectionAmountField
            End Get
            Set
                Me.codCollectionAmountField = value
            End Set
        End Property
        
        Public Property AddTransportationChargesDetail() As CodAddTransportationChargesDetail
            Get
                Return Me.addTransportationChargesDetailField
            End Get
            Set
                Me.addTransportationChargesDetailField = value
            End Set
        End Property
        
        Public Property CollectionType() As CodCollectionType
            Get
                Return Me.collectionTypeField
            End Get
            Set
                Me.collectionTypeField = value
            End Set
        End Property
        
        Public Property CodRecipient() As Party
            Get
                Return Me.codRecipientField
            End Get
            Set
                Me.codRecipientField = value
            End Set
        End Property
        
        Public Property FinancialInstitutionContactAndAddress() As ContactAndAddress
            Get
                Return Me.financialInstitutionContactAndAddressField
            End Get
            Set
                Me.financialInstitutionContactAndAddressField = value
            End Set
        End Property
        
        Public Property RemitToName() As String
            Get
                Return Me.remitToNameField
            End Get
            Set
                Me.remitToNameField = value
            End Set
        End Property
        
        Public Property ReferenceIndicator() As CodReturnReferenceIndicatorType
            Get
                Return Me.referenceIndicatorField
            End Get
            Set
                Me.referenceIndicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True together with ReferenceIndicator to send it. It stays False by default, so
        ''' an indicator set alone is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ReferenceIndicatorSpecified() As Boolean
            Get
                Return Me.referenceIndicatorFieldSpecified
            End Get
            Set
                Me.referenceIndicatorFieldSpecified = value
            End Set
        End Property
        
        Public Property ReturnTrackingId() As TrackingId
            Get
                Return Me.returnTrackingIdField
            End Get
            Set
                Me.returnTrackingIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three optional enum settings, each with its own Specified flag, so any subset can be sent.
    ''' For example, sending only ChargeBasis means setting ChargeBasis and ChargeBasisSpecified
    ''' while the other two flags stay False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class CodAddTransportationChargesDetail
        
        ''' <summary>
        ''' Each enum field here pairs with the Boolean below it. The enum value is ignored by the
        ''' serializer unless its flag is True.
        ''' </summary>
        Private rateTypeBasisField As RateTypeBasisType
        
        Private rateTypeBasisFieldSpecified As Boolean
        
        Private chargeBasisField As CodAddTransportationChargeBasisType
        
        Private chargeBasisFieldSpecified As Boolean
        
        Private chargeBasisLevelField As ChargeBasisLevelType
        
        Private chargeBasisLevelFieldSpecified As Boolean
        
        Public Property RateTypeBasis() As RateTypeBasisType
            Get
                Return Me.rateTypeBasisField
            End Get
            Set
                Me.rateTypeBasisField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. On reading, the serializer sets it to True
        ''' when RateTypeBasis is present, so the flag also tells whether a received value is real
        ''' or the default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RateTypeBasisSpecified() As Boolean
            Get
                Return Me.rateTypeBasisFieldSpecified
            End Get
            Set
                Me.rateTypeBasisFieldSpecified = value
            End Set
        End Property
        
        Public Property ChargeBasis() As CodAddTransportationChargeBasisType
            Get
                Return Me.chargeBasisField
            End Get
            Set
                Me.chargeBasisField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag gates ChargeBasis in the same way, independent of the other two flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisSpecified() As Boolean
            Get
                Return Me.chargeBasisFieldSpecified
            End Get
            Set
                Me.chargeBasisFieldSpecified = value
            End Set
        End Property
        
        Public Property ChargeBasisLevel() As ChargeBasisLevelType
            Get
                Return Me.chargeBasisLevelField
            End Get
            Set
                Me.chargeBasisLevelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag gates ChargeBasisLevel. All three flags can be True at once, which sends all
        ''' three values.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ChargeBasisLevelSpecified() As Boolean
            Get
                Return Me.chargeBasisLevelFieldSpecified
            End Get
            Set
                Me.chargeBasisLevelFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An identifier for a tracked package: an optional type, optional form and application IDs,
    ''' and the tracking number. It is used for the COD return tracking and in
    ''' DeliveryOnInvoiceAcceptanceDetail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class TrackingId
        
        ''' <summary>
        ''' The type is optional only through TrackingIdTypeSpecified. The string members below are
        ''' optional simply by being Nothing.
        ''' </summary>
        Private trackingIdTypeField As TrackingIdType
        
        Private trackingIdTypeFieldSpecified As Boolean
        
        Private formIdField As String
        
        Private uspsApplicationIdField As String
        
        ''' <summary>
        ''' Kept as a string, so the tracking number is sent exactly as stored, leading zeros
        ''' included.
        ''' </summary>
        Private trackingNumberField As String
        
        Public Property TrackingIdType() As TrackingIdType
            Get
                Return Me.trackingIdTypeField
            End Get
            Set
                Me.trackingIdTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The flag must be True for TrackingIdType to be written. A TrackingId built with only a
        ''' TrackingNumber sends no type element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TrackingIdTypeSpecified() As Boolean
            Get
                Return Me.trackingIdTypeFieldSpecified
            End Get
            Set
                Me.trackingIdTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property FormId() As String
            Get
                Return Me.formIdField
            End Get
            Set
                Me.formIdField = value
            End Set
        End Property
        
        Public Property UspsApplicationId() As String
            Get
                Return Me.uspsApplicationIdField
            End Get
            Set
                Me.uspsApplicationIdField = value
            End Set
        End Property
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A recipient party plus a tracking ID, both optional nested objects that are omitted when
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class DeliveryOnInvoiceAcceptanceDetail
        
        Private recipientField As Party
        
        Private trackingIdField As TrackingId
        
        Public Property Recipient() As Party
            Get
                Return Me.recipientField
            End Get
            Set
                Me.recipientField = value
            End Set
        End Property
        
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
                Me.trackingIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A location where the shipment is held: a phone number, the location's contact and address,
    ''' and an optional location type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class HoldAtLocationDetail
        
        ''' <summary>
        ''' This phone number is separate from the one inside LocationContactAndAddress.Contact;
        ''' both are sent if both are set.
        ''' </summary>
        Private phoneNumberField As String
        
        Private locationContactAndAddressField As ContactAndAddress
        
        ''' <summary>
        ''' The enum is written only when LocationTypeSpecified is True, so a location type can be
        ''' left out while the address is still sent.
        ''' </summary>
        Private locationTypeField As FedExLocationType
        
        Private locationTypeFieldSpecified As Boolean
        
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        Public Property LocationContactAndAddress() As ContactAndAddress
            Get
                Return Me.locationContactAndAddressField
            End Get
            Set
                Me.locationContactAndAddressField = value
            End Set
        End Property
        
        Public Property LocationType() As FedExLocationType
            Get
                Return Me.locationTypeField
            End Get
            Set
                Me.locationTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False. Setting LocationType without this flag leaves the type out of the
        ''' request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LocationTypeSpecified() As Boolean
            Get
                Return Me.locationTypeFieldSpecified
            End Get
            Set
                Me.locationTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Notification settings: an optional aggregation type, a personal message and a flat list of
    ''' recipients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EMailNotificationDetail
        
        ''' <summary>
        ''' The aggregation type is optional through AggregationTypeSpecified and is not written
        ''' while that flag is False.
        ''' </summary>
        Private aggregationTypeField As EMailNotificationAggregationType
        
        Private aggregationTypeFieldSpecified As Boolean
        
        Private personalMessageField As String
        
        ''' <summary>
        ''' Each recipient becomes a separate Recipients element in array order. Nothing or an empty
        ''' array sends no recipients, while the rest of the detail is still written.
        ''' </summary>
        Private recipientsField() As EMailNotificationRecipient
        
        Public Property AggregationType() As EMailNotificationAggregationType
            Get
                Return Me.aggregationTypeField
            End Get
            Set
                Me.aggregationTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AggregationTypeSpecified() As Boolean
            Get
                Return Me.aggregationTypeFieldSpecified
            End Get
            Set
                Me.aggregationTypeFieldSpecified = value
            End Set
        End Property
        
        Public Property PersonalMessage() As String
            Get
                Return Me.personalMessageField
            End Get
            Set
                Me.personalMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is given here, so every array entry is written as a Recipients element
        ''' directly under EMailNotificationDetail, without a wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Recipients")>  _
        Public Property Recipients() As EMailNotificationRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set
                Me.recipientsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One notification recipient: recipient type, address, requested events, format and
    ''' localization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EMailNotificationRecipient
        
        ''' <summary>
        ''' The recipient type enum has no Specified flag, so it is always written, with the zero
        ''' value when unset.
        ''' </summary>
        Private eMailNotificationRecipientTypeField As EMailNotificationRecipientType
        
        Private eMailAddressField As String
        
        ''' <summary>
        ''' Written flat as repeated NotificationEventsRequested elements. A recipient with an empty
        ''' array is still sent, just with no events listed.
        ''' </summary>
        Private notificationEventsRequestedField() As EMailNotificationEventType
        
        ''' <summary>
        ''' The format is always serialized, like the recipient type, because it has no Specified
        ''' flag.
        ''' </summary>
        Private formatField As EMailNotificationFormatType
        
        ''' <summary>
        ''' A nested Localization object, omitted when Nothing.
        ''' </summary>
        Private localizationField As Localization
        
        Public Property EMailNotificationRecipientType() As EMailNotificationRecipientType
            Get
                Return Me.eMailNotificationRecipientTypeField
            End Get
            Set
                Me.eMailNotificationRecipientTypeField = value
            End Set
        End Property
        
        Public Property EMailAddress() As String
            Get
                Return Me.eMailAddressField
            End Get
            Set
                Me.eMailAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("NotificationEventsRequested")>  _
        Public Property NotificationEventsRequested() As EMailNotificationEventType()
            Get
                Return Me.notificationEventsRequestedField
            End Get
            Set
                Me.notificationEventsRequestedField = value
            End Set
        End Property
        
        Public Property Format() As EMailNotificationFormatType
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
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
    ''' Return settings: an always-written return type, plus optional Rma, return e-mail and return
    ''' association objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ReturnShipmentDetail
        
        ''' <summary>
        ''' The enum has no Specified flag, so a ReturnShipmentDetail always carries a ReturnType,
        ''' which is the zero value if never set.
        ''' </summary>
        Private returnTypeField As ReturnType
        
        Private rmaField As Rma
        
        Private returnEMailDetailField As ReturnEMailDetail
        
        ''' <summary>
        ''' The field name differs from its type name; the XML element name comes from the property,
        ''' ReturnAssociation, not from ReturnAssociationDetail.
        ''' </summary>
        Private returnAssociationField As ReturnAssociationDetail
        
        Public Property ReturnType() As ReturnType
            Get
                Return Me.returnTypeField
            End Get
            Set
                Me.returnTypeField = value
            End Set
        End Property
        
        Public Property Rma() As Rma
            Get
                Return Me.rmaField
            End Get
            Set
                Me.rmaField = value
            End Set
        End Property
        
        Public Property ReturnEMailDetail() As ReturnEMailDetail
            Get
                Return Me.returnEMailDetailField
            End Get
            Set
                Me.returnEMailDetailField = value
            End Set
        End Property
        
        Public Property ReturnAssociation() As ReturnAssociationDetail
            Get
                Return Me.returnAssociationField
            End Get
            Set
                Me.returnAssociationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single reason string. An Rma object whose Reason is Nothing still produces an empty Rma
    ''' element, because the object itself is not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class Rma
        
        Private reasonField As String
        
        Public Property Reason() As String
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A merchant phone number and the special services allowed for a return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ReturnEMailDetail
        
        Private merchantPhoneNumberField As String
        
        ''' <summary>
        ''' Written flat as repeated AllowedSpecialServices elements; Nothing or empty sends none.
        ''' </summary>
        Private allowedSpecialServicesField() As ReturnEMailAllowedSpecialServiceType
        
        Public Property MerchantPhoneNumber() As String
            Get
                Return Me.merchantPhoneNumberField
            End Get
            Set
                Me.merchantPhoneNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("AllowedSpecialServices")>  _
        Public Property AllowedSpecialServices() As ReturnEMailAllowedSpecialServiceType()
            Get
                Return Me.allowedSpecialServicesField
            End Get
            Set
                Me.allowedSpecialServicesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Refers to a shipment by its tracking number and optional ship date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class ReturnAssociationDetail
        
        Private trackingNumberField As String
        
        Private shipDateField As Date
        
        Private shipDateFieldSpecified As Boolean
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes only the calendar date. The time part is dropped, so a value of
        ''' 14:30 on some day is sent as just that day and is read back as midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ShipDate() As Date
            Get
                Return Me.shipDateField
            End Get
            Set
                Me.shipDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ship date is sent only when this is True. A ReturnAssociationDetail with only a
        ''' tracking number leaves it False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipDateSpecified() As Boolean
            Get
                Return Me.shipDateFieldSpecified
            End Get
            Set
                Me.shipDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Settings for a pending shipment: type, optional expiry date, e-mail label details,
    ''' processing options, recommended document types and uploaded document references.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class PendingShipmentDetail
        
        ''' <summary>
        ''' The type enum has no Specified flag, so it is always written, with the zero value when
        ''' unset.
        ''' </summary>
        Private typeField As PendingShipmentType
        
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        Private emailLabelDetailField As EMailLabelDetail
        
        Private processingOptionsField() As PendingShipmentProcessingOptionType
        
        Private recommendedDocumentSpecificationField() As RecommendedDocumentType
        
        Private documentReferencesField() As UploadDocumentReferenceDetail
        
        Public Property Type() As PendingShipmentType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like ShipDate, only the date is written and any time of day is lost. The value reaches
        ''' the XML only while ExpirationDateSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property ExpirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ExpirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
        
        Public Property EmailLabelDetail() As EMailLabelDetail
            Get
                Return Me.emailLabelDetailField
            End Get
            Set
                Me.emailLabelDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the flat arrays, this one is wrapped: a ProcessingOptions element containing one
        ''' Options element per entry. Nothing omits the wrapper, while an empty array writes an
        ''' empty ProcessingOptions element, so the two cases differ here.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property ProcessingOptions() As PendingShipmentProcessingOptionType()
            Get
                Return Me.processingOptionsField
            End Get
            Set
                Me.processingOptionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same wrapped form applies here: a RecommendedDocumentSpecification element holding
        ''' one Types element per entry. Nothing and an empty array again give different XML.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Types", IsNullable:=false)>  _
        Public Property RecommendedDocumentSpecification() As RecommendedDocumentType()
            Get
                Return Me.recommendedDocumentSpecificationField
            End Get
            Set
                Me.recommendedDocumentSpecificationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written flat, as one DocumentReferences element per entry directly under
        ''' PendingShipmentDetail, so Nothing and an empty array both send none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DocumentReferences")>  _
        Public Property DocumentReferences() As UploadDocumentReferenceDetail()
            Get
                Return Me.documentReferencesField
            End Get
            Set
                Me.documentReferencesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A message plus the people who receive the label e-mail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EMailLabelDetail
        
        Private messageField As String
        
        ''' <summary>
        ''' Each recipient is written as its own Recipients element; the message is sent even when
        ''' the list is empty.
        ''' </summary>
        Private recipientsField() As EMailRecipient
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Recipients")>  _
        Public Property Recipients() As EMailRecipient()
            Get
                Return Me.recipientsField
            End Get
            Set
                Me.recipientsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One label e-mail recipient: address, optional role, a wrapped list of options and
    ''' localization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/ship/v17")>  _
    Public Class EMailRecipient
        
        Private emailAddressField As String
        
        ''' <summary>
        ''' The role enum is written only when RoleSpecified is True, so a recipient can be sent
        ''' with just an address.
        ''' </summary>
        Private roleField As AccessorRoleType
        
        Private roleFieldSpecified As Boolean
        
        Private optionsRequestedField() As EmailOptionType
        
        Private localizationField As Localization
        
        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property
        
        Public Property Role() As AccessorRoleType
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False. Setting Role alone leaves it out of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoleSpecified() As Boolean
            Get
                Return Me.roleFieldSpecified
            End Get
            Set
                Me.roleFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The options are wrapped in an OptionsRequested element with one Options element per
        ''' entry. An empty array still sends the wrapper, while Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Options", IsNullable:=false)>  _
        Public Property OptionsRequested() As EmailOptionType()
            Get
                Return Me.optionsRequestedField
            End Get
            Set
                Me.optionsRequestedField = value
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
    
End Namespace
