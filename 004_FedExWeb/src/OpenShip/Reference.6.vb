Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OpenShip

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ModifyPackageInOpenShipmentRequest

        ''' <summary>
        ''' The XmlType namespace on this class qualifies every element it writes, and it must match
        ''' the namespace of the service schema. Every type in this file uses the same string. The
        ''' serializer writes elements in the order the properties are declared, so moving a
        ''' property moves its element in the message.
        ''' </summary>
        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Sent as given, with no format check here. Nothing omits the element.
        ''' </summary>
        Private indexField As String

        ''' <summary>
        ''' XmlElementAttribute on the property makes each entry its own Actions element with no
        ''' wrapping element. For example, two actions produce two sibling Actions elements. Nothing
        ''' and an empty array both produce no element.
        ''' </summary>
        Private actionsField() As ModifyPackageInOpenShipmentActionType

        Private trackingIdField As TrackingId

        ''' <summary>
        ''' Nothing omits the element, so the request then carries only the actions and the
        ''' identifiers.
        ''' </summary>
        Private requestedPackageLineItemField As RequestedPackageLineItem

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                ' The class carries DebuggerStepThrough, so stepping in the debugger passes over
                ' these accessors.
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Actions")>
        Public Property Actions() As ModifyPackageInOpenShipmentActionType()
            Get
                Return Me.actionsField
            End Get
            Set(value As ModifyPackageInOpenShipmentActionType())
                ' The array is stored by reference. Entries changed after assignment are what get
                ' serialized.
                Me.actionsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedPackageLineItem() As RequestedPackageLineItem
            Get
                Return Me.requestedPackageLineItemField
            End Get
            Set(value As RequestedPackageLineItem)
                Me.requestedPackageLineItemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ConsolidatedCommodityDestinationDetail

        ''' <summary>
        ''' Both codes are plain strings with no length or format check here; a Nothing value omits
        ''' its element. The class is Partial, so extra members can live in another file in the same
        ''' namespace. Serializable lets binary serialization copy the private fields, including the
        ''' Specified flag.
        ''' </summary>
        Private countryCodeField As String

        Private stateOrProvinceCodeField As String

        ''' <summary>
        ''' Defaults to False. Setting Residential alone does not put it in the message;
        ''' ResidentialSpecified must also be True.
        ''' </summary>
        Private residentialField As Boolean

        ''' <summary>
        ''' This is the companion flag for Residential. XmlSerializer writes the Residential element
        ''' only while this flag is True, and it sets the flag to True when a reply carries the
        ''' element. A Boolean cannot be Nothing, so without this flag an unset False and an
        ''' explicit False look the same.
        ''' </summary>
        Private residentialFieldSpecified As Boolean

        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set(value As String)
                Me.countryCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property StateOrProvinceCode() As String
            Get
                Return Me.stateOrProvinceCodeField
            End Get
            Set(value As String)
                Me.stateOrProvinceCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Residential() As Boolean
            Get
                Return Me.residentialField
            End Get
            Set(value As Boolean)
                ' Leaves ResidentialSpecified unchanged, so callers set both.
                Me.residentialField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ResidentialSpecified() As Boolean
            Get
                Return Me.residentialFieldSpecified
            End Get
            Set(value As Boolean)
                ' Clearing this drops the element from the next serialization but keeps the stored
                ' Residential value.
                Me.residentialFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>
    Partial Public Class ConsolidatedCommodity

        ''' <summary>
        ''' Nothing omits the destination element, so the commodity is then sent without country,
        ''' state or residential data.
        ''' </summary>
        Private destinationDetailField As ConsolidatedCommodityDestinationDetail

        Private commodityField As Commodity

        '''<remarks/>
        Public Property DestinationDetail() As ConsolidatedCommodityDestinationDetail
            Get
                Return Me.destinationDetailField
            End Get
            Set(value As ConsolidatedCommodityDestinationDetail)
                Me.destinationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Commodity() As Commodity
            Get
                Return Me.commodityField
            End Get
            Set(value As Commodity)
                Me.commodityField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ConsolidatedCommodityDetail

        ''' <summary>
        ''' The Specified pattern applies only to the Decimal field below. The String and Money
        ''' fields express absence as Nothing.
        ''' </summary>
        Private groupDescriptionField As String

        ''' <summary>
        ''' Decimal defaults to 0, which is also a valid quantity, so a 0 alone does not mean the
        ''' element was absent.
        ''' </summary>
        Private subtotalQuantityField As Decimal

        ''' <summary>
        ''' Works like ResidentialSpecified: while it is False the SubtotalQuantity element is left
        ''' out. For example, SubtotalQuantity = 12 with this flag False sends no quantity at all. A
        ''' reply without the element leaves 0 here and the flag False, so read the flag before
        ''' trusting a 0.
        ''' </summary>
        Private subtotalQuantityFieldSpecified As Boolean

        ''' <summary>
        ''' Carried as received. It is not derived from the Commodities entries.
        ''' </summary>
        Private subtotalCustomsValueField As Money

        ''' <summary>
        ''' Each entry is written as its own Commodities element. Test for Nothing before iterating
        ''' a deserialized instance.
        ''' </summary>
        Private commoditiesField() As ConsolidatedCommodity

        '''<remarks/>
        Public Property GroupDescription() As String
            Get
                Return Me.groupDescriptionField
            End Get
            Set(value As String)
                Me.groupDescriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property SubtotalQuantity() As Decimal
            Get
                Return Me.subtotalQuantityField
            End Get
            Set(value As Decimal)
                ' Leaves SubtotalQuantitySpecified unchanged. Set it to True as well, or the value
                ' is not written.
                Me.subtotalQuantityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property SubtotalQuantitySpecified() As Boolean
            Get
                Return Me.subtotalQuantityFieldSpecified
            End Get
            Set(value As Boolean)
                Me.subtotalQuantityFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property SubtotalCustomsValue() As Money
            Get
                Return Me.subtotalCustomsValueField
            End Get
            Set(value As Money)
                Me.subtotalCustomsValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Commodities")>
        Public Property Commodities() As ConsolidatedCommodity()
            Get
                Return Me.commoditiesField
            End Get
            Set(value As ConsolidatedCommodity())
                Me.commoditiesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ConsolidatedCommoditiesSummaryDetail

        ''' <summary>
        ''' Carried exactly as set or received. Nothing in this class sums the
        ''' ConsolidatedCommodities entries into it.
        ''' </summary>
        Private totalCustomsValueField As Money

        ''' <summary>
        ''' Each entry is written as its own ConsolidatedCommodities element with no wrapper.
        ''' Nothing or an empty array writes none, and a read may leave it Nothing.
        ''' </summary>
        Private consolidatedCommoditiesField() As ConsolidatedCommodityDetail

        '''<remarks/>
        Public Property TotalCustomsValue() As Money
            Get
                Return Me.totalCustomsValueField
            End Get
            Set(value As Money)
                Me.totalCustomsValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ConsolidatedCommodities")> _
        Public Property ConsolidatedCommodities() As ConsolidatedCommodityDetail()
            Get
                Return Me.consolidatedCommoditiesField
            End Get
            Set(value As ConsolidatedCommodityDetail())
                Me.consolidatedCommoditiesField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrieveConsolidatedCommoditiesReply

        ''' <summary>
        ''' A value type with no Specified companion. It is always written, and on read it keeps its
        ''' default when the element is missing. Read it together with Notifications before using
        ''' the rest of the reply.
        ''' </summary>
        Private highestSeverityField As NotificationSeverityType

        ''' <summary>
        ''' Filled from repeated Notifications elements with no wrapper. It may be Nothing when the
        ''' reply carries none, so test for Nothing before iterating.
        ''' </summary>
        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Stays Nothing when the reply has no summary element, so test before reading.
        ''' </summary>
        Private consolidatedCommoditiesSummaryField As ConsolidatedCommoditiesSummaryDetail

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidatedCommoditiesSummary() As ConsolidatedCommoditiesSummaryDetail
            Get
                Return Me.consolidatedCommoditiesSummaryField
            End Get
            Set(value As ConsolidatedCommoditiesSummaryDetail)
                Me.consolidatedCommoditiesSummaryField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>
    Partial Public Class RetrieveConsolidatedCommoditiesRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' This is the same ConsolidationKey type that CreateConsolidationReply returns and
        ''' DeleteOpenConsolidationRequest sends. Nothing omits the element.
        ''' </summary>
        Private consolidationKeyField As ConsolidationKey

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set(value As ConsolidationKey)
                Me.consolidationKeyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrievePackageInOpenShipmentReply

        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Stays Nothing when the reply has no line item, for example alongside error
        ''' notifications, so test before use.
        ''' </summary>
        Private requestedPackageLineItemField As RequestedPackageLineItem

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedPackageLineItem() As RequestedPackageLineItem
            Get
                Return Me.requestedPackageLineItemField
            End Get
            Set(value As RequestedPackageLineItem)
                Me.requestedPackageLineItemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrievePackageInOpenShipmentRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Index and TrackingId are separate elements. Each one is omitted when Nothing, and
        ''' nothing here requires either.
        ''' </summary>
        Private indexField As String

        Private trackingIdField As TrackingId

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>
    Partial Public Class CreateConsolidationReply

        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' This key is typed ConsolidationKey, the same type that
        ''' RetrieveConsolidatedCommoditiesRequest and DeleteOpenConsolidationRequest send. Stays
        ''' Nothing if the reply lacks it.
        ''' </summary>
        Private consolidationKeyField As ConsolidationKey

        ''' <summary>
        ''' Repeated TrackingIds elements with no wrapper. May be Nothing when none are returned.
        ''' </summary>
        Private trackingIdsField() As TrackingId

        ''' <summary>
        ''' Repeated EffectiveDistributionLocations elements with no wrapper. May be Nothing when
        ''' none are returned.
        ''' </summary>
        Private effectiveDistributionLocationsField() As RequestedDistributionLocation

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set(value As ConsolidationKey)
                Me.consolidationKeyField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TrackingIds")>
        Public Property TrackingIds() As TrackingId()
            Get
                Return Me.trackingIdsField
            End Get
            Set(value As TrackingId())
                Me.trackingIdsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EffectiveDistributionLocations")>
        Public Property EffectiveDistributionLocations() As RequestedDistributionLocation()
            Get
                Return Me.effectiveDistributionLocationsField
            End Get
            Set(value As RequestedDistributionLocation())
                Me.effectiveDistributionLocationsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class CreateConsolidationRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Sent as given, and Nothing omits the element. It is a separate field from any
        ''' ConsolidationKey, which this request does not carry.
        ''' </summary>
        Private consolidationIndexField As String

        ''' <summary>
        ''' Nothing omits the consolidation details. The reply type for modifying returns the same
        ''' RequestedConsolidation type.
        ''' </summary>
        Private requestedConsolidationField As RequestedConsolidation

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidationIndex() As String
            Get
                Return Me.consolidationIndexField
            End Get
            Set(value As String)
                Me.consolidationIndexField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedConsolidation() As RequestedConsolidation
            Get
                Return Me.requestedConsolidationField
            End Get
            Set(value As RequestedConsolidation)
                Me.requestedConsolidationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class DeleteOpenConsolidationReply

        Private highestSeverityField As NotificationSeverityType

        ''' <summary>
        ''' The only outcome data in this reply, besides HighestSeverity, is this list. It may be
        ''' Nothing.
        ''' </summary>
        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class DeleteOpenConsolidationRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Both ConsolidationKey and TrackingId are optional here. Each one is omitted when
        ''' Nothing.
        ''' </summary>
        Private consolidationKeyField As ConsolidationKey

        Private trackingIdField As TrackingId

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set(value As ConsolidationKey)
                Me.consolidationKeyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set(value As TrackingId)
                Me.trackingIdField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrieveOpenShipmentReply

        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Echoed as a plain string. It is Nothing when the reply omits it.
        ''' </summary>
        Private indexField As String

        ''' <summary>
        ''' Stays Nothing when the reply lacks the shipment element, so test before reading.
        ''' </summary>
        Private requestedShipmentField As RequestedShipment

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedShipment() As RequestedShipment
            Get
                Return Me.requestedShipmentField
            End Get
            Set(value As RequestedShipment)
                Me.requestedShipmentField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class RetrieveOpenShipmentRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' The only field past the common header, sent as given. Nothing omits it.
        ''' </summary>
        Private indexField As String

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ValidateOpenShipmentReply

        Private highestSeverityField As NotificationSeverityType

        ''' <summary>
        ''' For a validation call this list and HighestSeverity are the whole result. It may be
        ''' Nothing when the reply carries no notifications.
        ''' </summary>
        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ValidateOpenShipmentRequest

        Private webAuthenticationDetailField As WebAuthenticationDetail

        Private clientDetailField As ClientDetail

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Sent as given, and Nothing omits the element.
        ''' </summary>
        Private indexField As String

        '''<remarks/>
        Public Property WebAuthenticationDetail() As WebAuthenticationDetail
            Get
                Return Me.webAuthenticationDetailField
            End Get
            Set(value As WebAuthenticationDetail)
                Me.webAuthenticationDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ClientDetail() As ClientDetail
            Get
                Return Me.clientDetailField
            End Get
            Set(value As ClientDetail)
                Me.clientDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set(value As String)
                Me.indexField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Partial Public Class ModifyConsolidationReply

        Private highestSeverityField As NotificationSeverityType

        Private notificationsField() As Notification

        Private transactionDetailField As TransactionDetail

        Private versionField As VersionId

        ''' <summary>
        ''' Stays Nothing when the reply has no consolidation element.
        ''' </summary>
        Private requestedConsolidationField As RequestedConsolidation

        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set(value As NotificationSeverityType)
                Me.highestSeverityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set(value As Notification())
                Me.notificationsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property TransactionDetail() As TransactionDetail
            Get
                Return Me.transactionDetailField
            End Get
            Set(value As TransactionDetail)
                Me.transactionDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Version() As VersionId
            Get
                Return Me.versionField
            End Get
            Set(value As VersionId)
                Me.versionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property RequestedConsolidation() As RequestedConsolidation
            Get
                Return Me.requestedConsolidationField
            End Get
            Set(value As RequestedConsolidation)
                Me.requestedConsolidationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class modifyConsolidationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the operation's return values. Result reads only index 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly builds these arguments. The
        ''' array is kept by reference, not copied, so later changes to it show through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ModifyConsolidationReply
            Get
                ' Throws before any cast when the call did not succeed: a
                ' TargetInvocationException wrapping Error when Error is set, or an
                ' InvalidOperationException when Cancelled is True. Handlers should test Error and
                ' Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Only the first entry of the results array is read. The cast throws
                ' InvalidCastException if that entry is of another type, and a Nothing entry comes
                ' back as Nothing.
                Return CType(Me.results(0),ModifyConsolidationReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class validateOpenShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ValidateOpenShipmentReply
            Get
                ' As in the other completed-event arguments, a failed or cancelled validation
                ' throws here rather than returning a reply.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ValidateOpenShipmentReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class retrieveOpenShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As RetrieveOpenShipmentReply
            Get
                ' A failed or cancelled call throws here, so a handler that skips the Error check
                ' never reaches the shipment data.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetrieveOpenShipmentReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class deleteOpenConsolidationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As DeleteOpenConsolidationReply
            Get
                ' The delete reply carries only severity, notifications, transaction detail and
                ' version, so success must be judged from those once no exception is thrown.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteOpenConsolidationReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class createConsolidationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As CreateConsolidationReply
            Get
                ' Throws for a failed or cancelled call, so read the new ConsolidationKey only
                ' after checking Error and Cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CreateConsolidationReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class retrievePackageInOpenShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As RetrievePackageInOpenShipmentReply
            Get
                ' Throws for a failed or cancelled call, so check Error and Cancelled before
                ' reading the package line item.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetrievePackageInOpenShipmentReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class retrieveConsolidatedCommoditiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As RetrieveConsolidatedCommoditiesReply
            Get
                ' Throws for a failed or cancelled call, so check Error and Cancelled before
                ' walking the commodity summary.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RetrieveConsolidatedCommoditiesReply)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class modifyPackageInOpenShipmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ModifyPackageInOpenShipmentReply
            Get
                ' Throws for a failed or cancelled call, so check Error and Cancelled before using
                ' the reply.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ModifyPackageInOpenShipmentReply)
            End Get
        End Property
    End Class

End Namespace
