''' <summary>
''' What a carrier request hands back: the per-package results (1-based Collection of
''' baseWebResponse_Package, filled in the order the packages were sent) and the alerts
''' (1-based Collection of String).
''' </summary>
Public Class baseWebResponse_Shipment
    Public ShipmentID As String = String.Empty
    Public TrackingNo As String = String.Empty
    Public DeliveryDate As Date
    Public DeliveryDay As String = String.Empty
    Public TotalCharges As Decimal
    Public Packages As New Collection
    Public ShipmentAlerts As New Collection
End Class

''' <summary>One package's result: its tracking number and the label files' contents.</summary>
Public Class baseWebResponse_Package
    Public PackageID As String = String.Empty
    Public TrackingNo As String = String.Empty
    Public ServiceCode As String = String.Empty
    Public PackageWeight As Double
    Public LabelImage As String = String.Empty
    Public LabelCODImage As String = String.Empty
    Public LabelCustomsImage As String = String.Empty
End Class

''' <summary>
''' A rate and time-in-transit answer: AvailableServices is a 1-based Collection of
''' baseWebResponse_TinT_Service the caller fills with the service codes to ask about;
''' TimeInTransitAlerts a 1-based Collection of String.
''' </summary>
Public Class baseWebResponse_TinT_Services
    Public AvailableServices As New Collection
    Public TimeInTransitAlerts As New Collection
End Class

''' <summary>
''' One service: either ArrivalTransitTime ("3 days", when IsOnlyArrivalTransitTime) or
''' ArrivalDate and ArrivalDayOfWeek.
''' </summary>
Public Class baseWebResponse_TinT_Service
    Public ServiceCode As String = String.Empty
    Public IsServiceAvailable As Boolean
    Public IsOnlyArrivalTransitTime As Boolean
    Public ArrivalTransitTime As String = String.Empty
    Public ArrivalDate As Date
    Public ArrivalDayOfWeek As String = String.Empty
End Class
