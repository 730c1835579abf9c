Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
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
    Public Class CreateOpenShipmentRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private indexField As String
        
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
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class CreateOpenShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ModifyOpenShipmentRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private indexField As String
        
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
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ModifyOpenShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ModifyPackageInOpenShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConfirmOpenShipmentRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private indexField As String
        
        Private labelSpecificationField As LabelSpecification
        
        Private shippingDocumentSpecificationField As ShippingDocumentSpecification
        
        Private rateRequestTypesField() As RateRequestType
        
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
        Public Property Index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConfirmOpenShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetConfirmOpenShipmentResultsRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetConfirmOpenShipmentResultsReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private completedShipmentDetailField As CompletedShipmentDetail
        
        Private errorLabelsField() As ShippingDocument
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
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
        Public Property CompletedShipmentDetail() As CompletedShipmentDetail
            Get
                Return Me.completedShipmentDetailField
            End Get
            Set
                Me.completedShipmentDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ErrorLabels")>  _
        Public Property ErrorLabels() As ShippingDocument()
            Get
                Return Me.errorLabelsField
            End Get
            Set
                Me.errorLabelsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class DeletePendingShipmentRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private trackingIdField As TrackingId
        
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
        Public Property TrackingId() As TrackingId
            Get
                Return Me.trackingIdField
            End Get
            Set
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
    Public Class DeletePendingShipmentReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConfirmConsolidationRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private consolidationKeyField As ConsolidationKey
        
        Private labelSpecificationField As LabelSpecification
        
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
        Public Property ConsolidationKey() As ConsolidationKey
            Get
                Return Me.consolidationKeyField
            End Get
            Set
                Me.consolidationKeyField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetConfirmConsolidationResultsRequest
        
        Private webAuthenticationDetailField As WebAuthenticationDetail
        
        Private clientDetailField As ClientDetail
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private jobIdField As String
        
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
        Public Property JobId() As String
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class GetConfirmConsolidationResultsReply
        
        Private highestSeverityField As NotificationSeverityType
        
        Private notificationsField() As Notification
        
        Private transactionDetailField As TransactionDetail
        
        Private versionField As VersionId
        
        Private completedConsolidationDetailField As CompletedConsolidationDetail
        
        '''<remarks/>
        Public Property HighestSeverity() As NotificationSeverityType
            Get
                Return Me.highestSeverityField
            End Get
            Set
                Me.highestSeverityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Notifications")>  _
        Public Property Notifications() As Notification()
            Get
                Return Me.notificationsField
            End Get
            Set
                Me.notificationsField = value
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
        Public Property CompletedConsolidationDetail() As CompletedConsolidationDetail
            Get
                Return Me.completedConsolidationDetailField
            End Get
            Set
                Me.completedConsolidationDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationDocument
        
        Private typeField As RequestedConsolidationDocumentType
        
        Private typeSpecifiedField As Boolean
        
        Private shippingDocumentDispositionField As ShippingDocumentDispositionType
        
        Private shippingDocumentDispositionSpecifiedField As Boolean
        
        Private imageTypeField As ShippingDocumentImageType
        
        Private imageTypeSpecifiedField As Boolean
        
        Private resolutionField As String
        
        Private copiesToPrintField As String
        
        Private partsField() As ShippingDocumentPart
        
        '''<remarks/>
        Public Property Type() As RequestedConsolidationDocumentType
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
                Return Me.typeSpecifiedField
            End Get
            Set
                Me.typeSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingDocumentDisposition() As ShippingDocumentDispositionType
            Get
                Return Me.shippingDocumentDispositionField
            End Get
            Set
                Me.shippingDocumentDispositionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShippingDocumentDispositionSpecified() As Boolean
            Get
                Return Me.shippingDocumentDispositionSpecifiedField
            End Get
            Set
                Me.shippingDocumentDispositionSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ImageType() As ShippingDocumentImageType
            Get
                Return Me.imageTypeField
            End Get
            Set
                Me.imageTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ImageTypeSpecified() As Boolean
            Get
                Return Me.imageTypeSpecifiedField
            End Get
            Set
                Me.imageTypeSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Resolution() As String
            Get
                Return Me.resolutionField
            End Get
            Set
                Me.resolutionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CopiesToPrint() As String
            Get
                Return Me.copiesToPrintField
            End Get
            Set
                Me.copiesToPrintField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Parts")>  _
        Public Property Parts() As ShippingDocumentPart()
            Get
                Return Me.partsField
            End Get
            Set
                Me.partsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class InternationalDistributionDetail
        
        Private clearanceFacilityLocationIdField As String
        
        Private totalDimensionsField As Dimensions
        
        Private totalInsuredValueField As Money
        
        '''<remarks/>
        Public Property ClearanceFacilityLocationId() As String
            Get
                Return Me.clearanceFacilityLocationIdField
            End Get
            Set
                Me.clearanceFacilityLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalDimensions() As Dimensions
            Get
                Return Me.totalDimensionsField
            End Get
            Set
                Me.totalDimensionsField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentInternationalDistributionDetail
        
        Private clearanceFacilityLocationIdField As String
        
        Private totalDimensionsField As Dimensions
        
        '''<remarks/>
        Public Property ClearanceFacilityLocationId() As String
            Get
                Return Me.clearanceFacilityLocationIdField
            End Get
            Set
                Me.clearanceFacilityLocationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalDimensions() As Dimensions
            Get
                Return Me.totalDimensionsField
            End Get
            Set
                Me.totalDimensionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ConsolidationTransborderDistributionDetail
        
        Private routingTypeField As TransborderDistributionRoutingType
        
        Private routingTypeSpecifiedField As Boolean
        
        Private specialServiceTypesField() As TransborderDistributionSpecialServiceType
        
        '''<remarks/>
        Public Property RoutingType() As TransborderDistributionRoutingType
            Get
                Return Me.routingTypeField
            End Get
            Set
                Me.routingTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoutingTypeSpecified() As Boolean
            Get
                Return Me.routingTypeSpecifiedField
            End Get
            Set
                Me.routingTypeSpecifiedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As TransborderDistributionSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class ShipmentTransborderDistributionDetail
        
        Private specialServiceTypesField() As TransborderDistributionSpecialServiceType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SpecialServiceTypes")>  _
        Public Property SpecialServiceTypes() As TransborderDistributionSpecialServiceType()
            Get
                Return Me.specialServiceTypesField
            End Get
            Set
                Me.specialServiceTypesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Class RequestedDistributionLocation
        
        Private locationIdField As String
        
        Private contactAndAddressField As ContactAndAddress
        
        '''<remarks/>
        Public Property LocationId() As String
            Get
                Return Me.locationIdField
            End Get
            Set
                Me.locationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContactAndAddress() As ContactAndAddress
            Get
                Return Me.contactAndAddressField
            End Get
            Set
                Me.contactAndAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ModifyPackageInOpenShipmentActionType
        
        '''<remarks/>
        STRONG_VALIDATION
        
        '''<remarks/>
        WEAK_VALIDATION
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ShipmentProcessingOptionType
        
        '''<remarks/>
        ALLOW_MODIFICATIONS
        
        '''<remarks/>
        PACKAGE_LEVEL_COMMODITIES
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationDataSourceType
        
        '''<remarks/>
        ACCUMULATED
        
        '''<remarks/>
        PROVIDED
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationDataType
        
        '''<remarks/>
        CUSTOMS_VALUE
        
        '''<remarks/>
        INSURANCE_CHARGES
        
        '''<remarks/>
        TOTAL_WEIGHT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationShipmentRoleType
        
        '''<remarks/>
        CONSOLIDATION_DOCUMENTS_SHIPMENT
        
        '''<remarks/>
        CRN
        
        '''<remarks/>
        MASTER_AIRWAYBILL
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum ConsolidationSpecialServiceType
        
        '''<remarks/>
        PRIORITY_ALERT
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/openship/v9")>  _
    Public Enum RequestedConsolidationDocumentType
        
        '''<remarks/>
        CONDENSED_CRN_REPORT
        
        '''<remarks/>
        CONSOLIDATED_COMMERCIAL_INVOICE
        
        '''<remarks/>
        CONSOLIDATED_CUSTOMS_LINEHAUL_REPORT
        
        '''<remarks/>
        CONSOLIDATED_PARTY_REPORT
        
        '''<remarks/>
        CONSOLIDATED_SOLD_TO_SUMMARY_REPORT
        
        '''<remarks/>
        CRN_REPORT
        
        '''<remarks/>
        CUSTOMS_PACKING_LIST
        
        '''<remarks/>
        CUSTOM_CONSOLIDATION_DOCUMENT
    End Enum
End Namespace
